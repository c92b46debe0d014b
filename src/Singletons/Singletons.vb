' Six sealed component classes, SqlTableAdapterOne2 through SqlTableAdapterSix2, have identical
' member bodies. Each wraps one SqlDataAdapter, one SqlConnection, an optional SqlTransaction and
' an array of further SqlCommand objects. The Adapter, Connection and Commands getters create
' their objects on first read through InitAdapter, InitConnection and InitCommandCollection, so
' any member that reads them can trigger that setup. Setting Connection or Transaction stores the
' value and then copies it onto the adapter's insert, delete and update commands and onto the
' entries of Commands, so those commands share one connection and one transaction. IsEnabled is a
' separate flag that construction turns on.
Option Strict Off
Option Explicit On

Namespace Singletons
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterOne2
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Holds the adapter that the Adapter getter builds on demand. WithEvents lets this class
    ''' attach handlers to the adapter's events through Handles clauses. Members reach it through
    ''' Adapter rather than this field so that the lazy setup runs first.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Backing field for Connection, Nothing until InitConnection or the setter fills it. The
    ''' setter also copies the value onto the commands, so writing this field directly would leave
    ''' those commands on their previous connection.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Current transaction, Nothing by default. Unlike the other fields it has no lazy initializer,
    ''' so Transaction returns Nothing until a caller assigns one.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Commands kept alongside the adapter's own. The array stays Nothing until the Commands getter
    ''' first runs InitCommandCollection.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' Backing field for IsEnabled. A Boolean field starts as False, which is why the constructor
    ''' sets it.
    ''' </summary>
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        ' Runs the Component constructor before any setup of this class.
        MyBase.New
        ' Goes through the property rather than the field, so an instance starts enabled. Adapter,
        ' Connection and Commands stay Nothing until they are first read.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Returns whatever InitAdapter leaves in the field. Each read runs it again for as long as
            ' the field stays Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Setting Connection to Nothing makes the next read run InitConnection again, because this check
            ' cannot tell a connection that was never set from one that was cleared.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored before the commands are touched. From here on, a read of Connection returns
            ' value without running InitConnection, unless value is Nothing.
            Me._connection = value
            ' Reading Adapter here can run InitAdapter, so setting Connection on a fresh instance
            ' also builds the adapter. This setter rebinds only the insert, delete and update
            ' commands. It does not touch the adapter's SelectCommand.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            ' Each slot of Commands then gets the same connection, and reading Commands can run
            ' InitCommandCollection first. Example: with a three-slot array whose slot 1 is
            ' Nothing, i runs 0, 1 and 2, and only slots 0 and 2 are rebound. An empty array skips
            ' the loop.
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    ' The CType only restates the element's declared type. The assignment is what
                    ' rebinds the command.
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            ' Returns the stored value only. No transaction is created on read.
            Return Me._transaction
        End Get
        Set
            ' Assigning Nothing detaches the transaction, because the same Nothing is then written
            ' to each command below.
            Me._transaction = value
            ' Unlike the Connection loop, this one has no Nothing test. Each slot of Commands must
            ' therefore hold a command before a transaction is set, because a Nothing slot raises
            ' NullReferenceException at the assignment.
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Each block checks Adapter again because the getter can still return Nothing after
            ' InitAdapter. In that case the adapter's commands are skipped and only the Commands
            ' array carries the transaction.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            ' Same guard for the insert command. A Nothing command is left alone rather than
            ' created.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Filled on first read. Both the Connection and the Transaction setters read this
            ' property, so either of them can be the first caller to run InitCommandCollection.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' Stores the Boolean as given. It has no effect on the adapter, the connection or the
            ' commands.
            Me._isEnabled = value
        End Set
    End Property
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterTwo2
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Same role as in SqlTableAdapterOne2. These are instance fields, so each object of this class
    ''' holds its own adapter, connection, transaction and commands, not shared with other instances
    ''' or with the other five classes.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Nothing until the Commands getter runs InitCommandCollection. Its length sets how many
    ''' passes both setter loops make.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Starts enabled, as the other five classes do.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Each read runs InitAdapter again while the field is Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Assigning Nothing to Connection makes the next read run InitConnection again.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' The field is written before the adapter's commands are rebound. Only Insert, Delete
            ' and Update are rebound, as in the first class.
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Nothing slots are skipped here. A partly filled Commands array is therefore accepted
            ' by this setter but not by the Transaction setter below.
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            ' Returns Nothing until the setter has run, because no initializer backs this field.
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                ' Each slot is used without a check. An array of length 0 leaves only the
                ' adapter's commands to update.
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Three separate blocks handle the delete, insert and update commands in that order.
            ' Each block is skipped when Adapter or that command is Nothing, and no block depends
            ' on another.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Both setters share this array, so whichever setter runs first fills it.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' A plain store with no validation or side effects.
            Me._isEnabled = value
        End Set
    End Property
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterThree2
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Set only through the Transaction setter in this class. The getter never creates a
    ''' transaction.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Additional commands. Each setter walks them from index 0 up to Length - 1.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Uses the property setter, which simply stores True.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Each read runs InitAdapter again while the field is Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Assigning Nothing to Connection makes the next read run InitConnection again.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Writing the field first means later reads of Connection see this value. A Nothing
            ' value leaves the next read to run InitConnection again.
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            ' A Nothing update command is left as it is. Example: an adapter with only an insert
            ' command set gets one assignment in these three blocks, plus one for each non-Nothing
            ' slot of Commands.
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Reading Commands can build the array through InitCommandCollection before the first
            ' comparison of i with Length.
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            ' Nothing here compares the old and new values. Setting the same transaction again
            ' repeats every assignment below.
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                ' Needs every slot to be non-Nothing, unlike the loop in the Connection setter.
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Reading Adapter can run InitAdapter, so setting a transaction can also be what first
            ' builds the adapter.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Lazily filled. A maintainer adding a setter that loops over Commands gets the same
            ' first-read setup.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' Only the field changes. Nothing shown here reacts to the new value.
            Me._isEnabled = value
        End Set
    End Property
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterFour2
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Adapter whose insert, delete and update commands follow the Connection and Transaction
    ''' setters. The class reaches it through Adapter so that InitAdapter runs first.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Holds the extra commands after InitCommandCollection. A slot may be Nothing for the
    ''' Connection setter but not for the Transaction setter.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' An instance begins enabled. The other members stay uninitialized until first use.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Each read runs InitAdapter again while the field is Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Assigning Nothing to Connection makes the next read run InitConnection again.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored first, before any of the adapter's commands are read.
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Example: with Commands of length 2 and both slots filled, the loop runs for i = 0
            ' and i = 1, and then stops when i reaches 2.
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            ' The transaction set here goes to the Commands array first and then to the adapter's
            ' delete, insert and update commands.
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' When Adapter is Nothing even after InitAdapter, these three blocks do nothing and
            ' the setter still completes.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Returns the same array on every read once it is filled. Only the first read runs
            ' InitCommandCollection.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' Changing the flag does not rebuild or detach any command.
            Me._isEnabled = value
        End Set
    End Property
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterFive2
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Backing field for Connection. The setter copies it onto the adapter's commands and onto the
    ''' non-Nothing slots of Commands.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Filled by InitCommandCollection on the first read of Commands.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Sets the starting flag to True, because the field's default would otherwise be False.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Each read runs InitAdapter again while the field is Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Assigning Nothing to Connection makes the next read run InitConnection again.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored first. The adapter and the Commands array are then read, which can build each
            ' of them for the first time.
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Walks the array by index. A Nothing slot is skipped, so its command, if added later,
            ' does not get this connection.
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            ' Returns the field directly, which may be Nothing.
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            ' Every slot is assigned the transaction without a Nothing check, so a filled array is
            ' a precondition of this setter.
            Do While (i < Me.Commands.Length)
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Guards both Adapter and DeleteCommand, so a missing adapter or command skips this
            ' assignment instead of failing.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Both setters reach this getter, so whichever of them is called first builds the
            ' array.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' Stores the value as given.
            Me._isEnabled = value
        End Set
    End Property
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SqlTableAdapterSix2
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Backing field for Connection. It stays Nothing until InitConnection runs or a caller sets
    ''' it.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Extra commands. Their count sets how many passes each setter's loop makes.
    ''' </summary>
    Private _commands() As Global.System.Data.SqlClient.SqlCommand
    
    Private _isEnabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Same starting state as the other five classes: enabled, with everything else still
        ' uninitialized.
        Me.IsEnabled = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Each read runs InitAdapter again while the field is Nothing.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' Assigning Nothing to Connection makes the next read run InitConnection again.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored before the commands are rebound, so the field and the commands hold the same
            ' connection once the setter returns.
            Me._connection = value
            ' Reading Adapter can build it on the spot. Only the insert, delete and update
            ' commands of the adapter are rebound here.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Example: for an array of length 1 holding Nothing, the single pass skips the
            ' assignment and the setter returns with no array entry changed.
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            ' Returns the stored value without creating anything.
            Return Me._transaction
        End Get
        Set
            ' Written first, so the loops below and later reads of Transaction use the same
            ' object.
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                ' Throws NullReferenceException on a Nothing slot, because no check precedes the
                ' assignment.
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Each of the three guarded blocks is independent, so a missing delete command does
            ' not stop the insert and update commands from receiving the transaction.
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
            End If
            If (Not (Me.Adapter) Is Nothing) Then
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Built on first read and then reused for the instance's lifetime, unless
            ' InitCommandCollection leaves it Nothing.
            If (Me._commands Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commands
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' A plain store. Nothing else in this class changes when the flag changes.
            Me._isEnabled = value
        End Set
    End Property
End Class

End Namespace
