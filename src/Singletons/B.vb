' Defines seven sealed SqlClient table-adapter components of the same shape. Each builds its
' connection, data adapter and command array on first read, and holds a transaction that stays
' Nothing until a caller sets it. Reading Connection builds a SqlConnection from the application
' settings. Setting Connection or Transaction stores the value and then pushes it onto two sets of
' commands: the adapter's insert, delete and update commands, reached through AdapterCommands, and
' the entries of Commands. DataAdapter asks TableAdapterField for this instance's adapter and
' calls InitAdapter when none comes back. ClearBeforeFill starts from a PrimaryResource constant
' and can be changed through its setter.
Option Strict Off
Option Explicit On

Namespace Singletons
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class PrimaryTableAdapter4
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' The constructor only runs the Component base constructor and fixes ClearBeforeFill.
    ''' Connection, adapter and commands stay Nothing until a property first reads them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Any nonzero result gives True and only zero gives False, so 1 and -1 both turn clearing
        ' on. The value goes through the property setter into _clearBeforeFill, and callers may
        ' overwrite it later.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(826848)<>0)
    End Sub
    
    ''' <summary>
    ''' Only InitAdapter assigns this field, and every call replaces the previous SqlDataAdapter
    ''' with a new one. No member of this class reads the field back.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Stays Nothing until the Connection getter calls InitConnection or a caller sets Connection.
    ''' After that, the getter returns this same object on every read.
    ''' </summary>
    Private _connection As System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Nothing in this class creates a transaction. The field is written only by the Transaction
    ''' setter and stays Nothing until a caller assigns one.
    ''' </summary>
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' InitCommandCollection builds this array once, on the first read of Commands. Both setters
    ''' loop over it, so any command placed in it would also receive the connection and the
    ''' transaction.
    ''' </summary>
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' Backing field for ClearBeforeFill, written by the constructor and by the public setter. No
    ''' method in this class reads the flag except the getter that returns it.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    ''' <summary>
    ''' The adapter is looked up in TableAdapterField, keyed on this instance. This getter does
    ''' not read the _adapter field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' When the first lookup returns Nothing, one read makes two GetAdapter calls: one to
            ' test and one after InitAdapter. InitAdapter assigns only _adapter, so whether the
            ' second lookup returns an adapter rests on TableAdapterField. Every read that finds
            ' Nothing runs InitAdapter again.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' The first read builds a connection from the settings, and later reads return the
            ' stored object. Reading only creates the object and never opens it.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' The field is stored before any command is touched. A later Connection read therefore
            ' returns the new value even if one of the calls below throws.
            Me._connection = value
            ' DataAdapter is read here, which may run InitAdapter, and its result goes straight to
            ' AdapterCommands with no Nothing test, unlike in the Transaction setter. A
            ' SqlDataAdapter made by its parameterless constructor has no insert, delete or update
            ' command, so each branch acts only if one has been attached since.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' The loop start comes from GetConstant rather than a literal, so which entries of
            ' Commands are visited depends on the value it returns. The step is also read from
            ' GetConstant, on each pass, and must be positive for the loop to advance.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(824340)
            ' GetLength is evaluated again on every test, and CInt converts its result under
            ' Option Strict Off; a value outside the Integer range makes CInt throw
            ' OverflowException. If GetLength reports the zero length of the array built by
            ' InitCommandCollection, a start of 0 fails 0 < 0 at once and the body never runs.
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Empty slots are skipped, so a Nothing entry in Commands is never handed to
                ' SetConnection.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                ' Example: with a start of 0 and a step of 1 over a three-element array, i takes
                ' 0, 1 and 2 and the loop stops when i reaches 3.
                i = (i + Global.Singletons.PrimaryResource.GetConstant(824344))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            ' The field is stored first, then copied onto every command the adapter can reach:
            ' each visited entry of Commands, then the delete, insert and update commands in that
            ' order. Passing Nothing clears the field and hands Nothing to the same calls.
            Me._transaction = value
            ' Start and step use their own GetConstant keys, separate from those in the Connection
            ' setter.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(824348)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Unlike the Connection loop, there is no Nothing test before SetTransaction, so
                ' each visited slot is passed on as it is, including any Nothing entry.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(824352))
            Loop
            ' Each block reads DataAdapter up to three times, and each read that finds no adapter
            ' in TableAdapterField runs InitAdapter again. When DataAdapter returns Nothing, the
            ' outer test skips the command lookup for that block.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' The array is created on the first read and reused afterwards, so the Connection and
            ' Transaction loops walk the same array object on every call.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Each call overwrites _adapter with a new instance and does not dispose the one it
        ' replaces. DataAdapter can call this on every read that finds nothing, so one instance
        ' may create several adapters over its life.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' Only the connection string is set, so the connection is still closed when the Connection
        ' getter returns it.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        ' The string is copied from My.MySettings.Default at the first Connection read. A later
        ' change to the setting does not reach a connection that already exists.
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' In VB, an upper bound of -1 gives an array of length 0, not Nothing. Commands therefore
        ' stays non-Nothing after this call, and InitCommandCollection does not run again.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SecondaryTableAdapter4
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' SecondaryTableAdapter4 follows the same pattern of lazily built adapter, connection and
    ''' commands. Its adapter comes from TableAdapterField and its constants use different keys.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' This class reads its own key, so its ClearBeforeFill default can differ from
        ' PrimaryTableAdapter4's. The test is the same: zero gives False, anything else gives
        ' True.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(833672)<>0)
    End Sub
    
    ''' <summary>
    ''' As in the other adapters, only InitAdapter assigns this field. Each call replaces the
    ''' previous SqlDataAdapter, and no member here reads the field.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' InitCommandCollection fills this with a zero-length array. Both setters walk it, so its
    ''' length bounds their loops.
    ''' </summary>
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' InitAdapter runs only when TableAdapterField has no adapter for this instance. The
            ' second lookup returns whatever the holder has afterwards, which can be Nothing.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' A Nothing field triggers InitConnection, so this getter does not return Nothing.
            ' Either a connection comes back or the exception from InitConnection propagates.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Assigning Nothing stores Nothing and hands Nothing to every command below. The next
            ' Connection read then finds Nothing and builds a fresh connection from the settings.
            Me._connection = value
            ' Each of the three lookups reads DataAdapter again. InitAdapter can therefore run
            ' between them if TableAdapterField still has nothing for this instance.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' These start and step keys differ from those of every other class, so the slots
            ' visited are set per class by what GetConstant returns.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(826852)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' A Nothing slot is left untouched, and only real commands receive the new
                ' connection.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(826856))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            ' The transaction is stored before the loop, so the Transaction getter reports the new
            ' value even if a later call throws.
            Me._transaction = value
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(826860)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Every visited slot goes to SetTransaction as it is; unlike the Connection loop,
                ' there is no Nothing check first.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(826864))
            Loop
            ' After the array entries, the adapter's commands follow in delete, insert, update
            ' order, each behind two Nothing tests.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' The array is built once per instance, and later reads return the same object.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Replaces _adapter on every call. DataAdapter may call this more than once per instance.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' The new connection is assigned to the field before the setting is read. If that read
        ' throws, the field already holds a connection with no string, and later reads return it
        ' without retrying.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' The -1 is the upper bound, which makes an empty array rather than leaving Commands
        ' Nothing.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class TertiaryTableAdapter2
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' TertiaryTableAdapter2 follows the same pattern, with its adapter held by
    ''' TableAdapterField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' The default comes from this class's own key, and zero is the only value that leaves
        ' clearing off. A later assignment through the public setter replaces it.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(852208)<>0)
    End Sub
    
    ''' <summary>
    ''' Assigned only by InitAdapter, with a fresh adapter on each call; nothing in the class reads
    ''' it back.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Holds a transaction only after a caller sets one, and stays Nothing otherwise.
    ''' </summary>
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' InitAdapter runs only when TableAdapterField returns Nothing for this instance. If
            ' the holder still returns Nothing afterwards, so does this property.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' The connection is built on the first read and then reused. Reads after a Nothing
            ' assignment build a new one.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Storing first keeps the getter consistent with the most recent assignment, whatever
            ' the loop below does.
            Me._connection = value
            ' The value, which may be Nothing, is passed on as given. The Nothing test here is on
            ' the adapter's command, not on the new connection.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' The loop bounds come from GetConstant and from the length of Commands, which is zero
            ' when InitCommandCollection built the array.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(833676)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Skips empty entries so that SetConnection only ever receives a command.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(833680))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            ' No lazy creation here: the getter returns Nothing until the setter runs.
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            ' Reading Commands in the loop test builds the array first if it does not exist yet,
            ' so the loop always has an array to walk.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(833684)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Each visited entry is passed on without a Nothing test.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(833688))
            Loop
            ' Once DataAdapter returns an adapter, the delete, insert and update commands receive
            ' the same transaction as the array entries.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' Built on first access, then returned unchanged.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' A new adapter replaces the old one each time this runs.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' The connection is created but not opened.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' Zero elements, since the upper bound is -1.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class QuaternaryTableAdapter2
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' QuaternaryTableAdapter2 follows the same pattern, with its adapter held by
    ''' TableAdapterField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Like the other adapters, ClearBeforeFill is True for any nonzero result of this class's
        ' key and False for zero.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(854024)<>0)
    End Sub
    
    ''' <summary>
    ''' Only InitAdapter writes this field, replacing it on every call.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' One adapter per instance is kept in TableAdapterField, and InitAdapter runs only
            ' when none is there yet.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' The first read builds the connection from the settings, and later reads return the
            ' same object until a new one is assigned.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' The field is set before any command is updated.
            Me._connection = value
            ' The three adapter commands get the new connection only when AdapterCommands returns
            ' one. A freshly built SqlDataAdapter has none of the three.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' The start comes from this class's own key and the step from the key used on each
            ' pass.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(852212)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Empty entries are skipped, so a Nothing slot never reaches SetConnection.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(852216))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            ' Returns the stored transaction, which is Nothing until set.
            Return Me._transaction
        End Get
        Set
            ' The transaction is stored first, then given to the array entries and then to the
            ' adapter's delete, insert and update commands.
            Me._transaction = value
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(852220)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Entries are passed without a Nothing check, unlike in the Connection loop.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(852224))
            Loop
            ' AndAlso stops at the first False, so GetDeleteCommand is evaluated only when
            ' DataAdapter returned an adapter. The effect is the same as the nested If blocks used
            ' for insert and update.
            If ((Not (Me.DataAdapter Is Nothing)) AndAlso (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing))) Then
                Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
            End If
            ' Each guard reads DataAdapter again, which can run InitAdapter once more if
            ' TableAdapterField still has nothing.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' The array is built once, on the first read.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Replaces _adapter each time and does not dispose the earlier instance.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' Only the string is set, so the returned connection is closed.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' An upper bound of -1 makes an empty array that is not Nothing, so this runs only once
        ' per instance.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class QuinaryTableAdapter2
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' QuinaryTableAdapter2 follows the same pattern, with its adapter held by TableAdapterField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Zero from this class's key gives False and any other value gives True; callers can
        ' change the flag afterwards.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(857464)<>0)
    End Sub
    
    ''' <summary>
    ''' Written only by InitAdapter, which replaces it on every call.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' InitAdapter runs only when TableAdapterField has no adapter for this instance, and
            ' the result of the second lookup may still be Nothing.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' The connection is built from the settings on the first read or after a Nothing
            ' assignment, and otherwise returned as stored.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored before the command updates below, so the getter reflects the assignment even
            ' if one of them throws.
            Me._connection = value
            ' DataAdapter is read for each lookup and may run InitAdapter each time. Only commands
            ' that AdapterCommands returns are changed.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' The start and step come from this class's own GetConstant keys.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(854028)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Nothing entries are skipped.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(854032))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            ' Nothing until the setter runs, because no transaction is ever created here.
            Return Me._transaction
        End Get
        Set
            ' The value is stored and then copied to the array entries and the adapter's delete,
            ' insert and update commands.
            Me._transaction = value
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(854036)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Visited entries go to SetTransaction with no Nothing test.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(854040))
            Loop
            ' Delete and insert use nested If blocks; update below uses AndAlso, which gives the
            ' same result.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            ' AndAlso evaluates GetUpdateCommand only after DataAdapter returned an adapter,
            ' matching the nested form used for delete and insert.
            If ((Not (Me.DataAdapter Is Nothing)) AndAlso (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing))) Then
                Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' Created on first read and reused, so both setters see the same array.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Each call replaces _adapter with a new adapter.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' The connection is not opened here.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' Empty array, because -1 is the upper bound.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SenaryTableAdapter2
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' SenaryTableAdapter2 follows the same pattern, with its adapter held by TableAdapterField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Any nonzero value from this key turns clearing on, and zero turns it off.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(861200)<>0)
    End Sub
    
    ''' <summary>
    ''' InitAdapter is the only writer, with a new adapter on each call.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' InitAdapter runs only when TableAdapterField has no adapter for this instance. This
            ' property returns whatever TableAdapterField holds afterwards.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' Lazy creation, as in the other adapters. A Nothing field leads to a new connection
            ' built from the settings.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Stored first, so the getter returns this value from now on, or a fresh connection if
            ' the value is Nothing.
            Me._connection = value
            ' Insert, delete and update commands are updated in that order, each only when
            ' AdapterCommands returns one.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' The loop start and the step read on each pass come from this class's own keys.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(857468)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Empty slots are skipped before SetConnection.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(857472))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            ' The transaction is saved, then copied to every visited array entry and to each
            ' adapter command that exists.
            Me._transaction = value
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(857476)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' No Nothing test here, unlike the Connection loop.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(857480))
            Loop
            ' DataAdapter is read again for each block, which can run InitAdapter more than once.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' Built once and then returned as is.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Each call replaces the adapter stored in _adapter.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' Creates a closed connection that has only its connection string.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' The -1 upper bound gives zero elements.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class SeptenaryTableAdapter
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' SeptenaryTableAdapter follows the same pattern, with its adapter held by
    ''' TableAdapterField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' ClearBeforeFill becomes True for any nonzero value from this key and False for zero.
        Me.ClearBeforeFill = (Global.Singletons.PrimaryResource.GetConstant(863248)<>0)
    End Sub
    
    ''' <summary>
    ''' Only InitAdapter assigns this field, and it replaces it on each call.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            ' InitAdapter runs only when TableAdapterField has no adapter for this instance, and
            ' the second lookup may still return Nothing.
            If (Global.Singletons.TableAdapterField.GetAdapter(Me) Is Nothing) Then
                Me.InitAdapter
            End If
            Return Global.Singletons.TableAdapterField.GetAdapter(Me)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            ' The first read builds the connection, and later reads return it unless a Nothing
            ' assignment has cleared it.
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' Set before the command updates, so a failure below does not undo the assignment.
            Me._connection = value
            ' Each adapter command is updated only when AdapterCommands returns one for the
            ' current DataAdapter.
            If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), value)
            End If
            If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                Global.Singletons.AdapterCommands.SetConnection(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), value)
            End If
            ' Start and step keys belong to this class, and the step is read on every pass.
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(861204)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Entries that are Nothing are left alone.
                If (Not (Me.Commands(i) Is Nothing)) Then
                    Global.Singletons.AdapterCommands.SetConnection(Me.Commands(i), value)
                End If
                i = (i + Global.Singletons.PrimaryResource.GetConstant(861208))
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            ' Nothing until the setter assigns a transaction.
            Return Me._transaction
        End Get
        Set
            ' The value is saved first, then passed to the array entries and to the delete, insert
            ' and update commands.
            Me._transaction = value
            Dim i As Integer = Global.Singletons.PrimaryResource.GetConstant(861212)
            Do While (i < CInt(Global.Singletons.ArrayLengthHelper.GetLength(Me.Commands)))
                ' Entries are passed to SetTransaction without a Nothing test.
                Global.Singletons.CommandTransactionSetter.SetTransaction(Me.Commands(i), Me._transaction)
                i = (i + Global.Singletons.PrimaryResource.GetConstant(861216))
            Loop
            ' Each DataAdapter read in these blocks may run InitAdapter again while
            ' TableAdapterField has nothing for this instance.
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetDeleteCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetInsertCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
            If (Not (Me.DataAdapter Is Nothing)) Then
                If (Not (Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter) Is Nothing)) Then
                    Global.Singletons.CommandTransactionSetter.SetTransaction(Global.Singletons.AdapterCommands.GetUpdateCommand(Me.DataAdapter), Me._transaction)
                End If
            End If
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property Commands() As System.Data.SqlClient.SqlCommand()
        Get
            ' The array is built once, so both setters walk the same array.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    ' No table is mapped and no command is written: nothing in the program fills or updates
    ' through this adapter. The connection comes from the program's settings.
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        ' Replaces _adapter with a new instance on every call.
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        ' The connection is not opened here and carries only its string from the settings.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.My.MySettings.Default.ValleNexConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' Zero-length array, because -1 is the upper bound.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(-1) {}
    End Sub
End Class
End Namespace
