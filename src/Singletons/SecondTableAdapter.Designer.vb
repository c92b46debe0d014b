Namespace Singletons
<System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
<System.ComponentModel.DesignerCategory("code")> _
<System.ComponentModel.ToolboxItem(True)> _
<System.ComponentModel.DataObject(True)> _
Partial Friend NotInheritable Class SecondTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = PrimaryResource.GetConstant(1362612) <> 0
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If Me._adapter Is Nothing Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If Me._connection Is Nothing Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If Me.Adapter.InsertCommand IsNot Nothing Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If Me.Adapter.DeleteCommand IsNot Nothing Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If Me.Adapter.UpdateCommand IsNot Nothing Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = PrimaryResource.GetConstant(1361960)
            Do While i < Me.CommandCollection.Length
                If Me.CommandCollection(i) IsNot Nothing Then
                    Me.CommandCollection(i).Connection = value
                End If
                i = i + PrimaryResource.GetConstant(1361964)
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = PrimaryResource.GetConstant(1361968)
            Do While i < Me.CommandCollection.Length
                Me.CommandCollection(i).Transaction = Me._transaction
                i = i + PrimaryResource.GetConstant(1361972)
            Loop
            If Me.Adapter IsNot Nothing AndAlso Me.Adapter.DeleteCommand IsNot Nothing Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If Me.Adapter IsNot Nothing AndAlso Me.Adapter.InsertCommand IsNot Nothing Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If Me.Adapter IsNot Nothing AndAlso Me.Adapter.UpdateCommand IsNot Nothing Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If Me._commandCollection Is Nothing Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

End Class
End Namespace
