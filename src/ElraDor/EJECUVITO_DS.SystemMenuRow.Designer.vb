Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class EJECUVITO_DS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class BankMovementRow
        Inherits Global.System.Data.DataRow
        
        Private _movementsTable As MovimientosBancosDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._movementsTable = CType(Me.Table,MovimientosBancosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CODIGO_BANCO_MOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CODIGO_BANCO_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.NOMBRE_BANCO_MOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.NOMBRE_BANCO_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostingDate() As Date
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CODIGO_MOVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CODIGO_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me._movementsTable.VENCIMIENTO_MOVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.VENCIMIENTO_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosingDate() As Date
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIERRE_MOVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIERRE_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Concept() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.BENEFICIARIO_MOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.BENEFICIARIO_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.Generar_Codigo_MOVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.Generar_Codigo_MOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.COMENTARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.COMENTARIOColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class SystemMenuRow
        Inherits Global.System.Data.DataRow
        
        Private table_SystemMenu As _SystemMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_SystemMenu = CType(Me.Table,_SystemMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MenuId() As Integer
            Get
                Return CType(Me(Me.table_SystemMenu.SYSM_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MenuName() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MenuCaption() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_MENUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_MENUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MenuTooltip() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_SUBMENUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_SUBMENUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentId() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_NIVELColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_NIVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsVisible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_VISIBLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_VISIBLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_FAVORITOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_FAVORITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsSeparator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_OPENSDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_OPENSDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_CLOSESDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_CLOSESDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ROTATESDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ROTATESDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ALIASColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ALIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormName() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModuleName() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_LOOKANDFEELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_LOOKANDFEELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Level() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_GRUPOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_GRUPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Route() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_MENUNOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_MENUNOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IconName() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_SUBMENUNOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_SUBMENUNOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Shortcut() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ATAJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ATAJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HelpKey() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_AYUDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_AYUDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_CATEGORIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_CATEGORIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Owner() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_PROPIETARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_PROPIETARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ICONOColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ICONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ALTOBOTONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ALTOBOTONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_IMAGENColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_IMAGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Scale() As Double
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ANCHOBOTONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ANCHOBOTONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Path() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_LOOKANDMENUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_LOOKANDMENUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ICONOMENUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ICONOMENUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Permission() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_PADREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_PADREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_LOOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_LOOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_FECHAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_PADRECODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_PADRECODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_IDIOMA_INGLESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_IDIOMA_INGLESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ACCIONESPECIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ACCIONESPECIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_TITULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_TITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Url() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_RANGOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_RANGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsHidden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_ACTIVEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_CARGOINICIALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_CARGOINICIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsExpanded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_EXPANDIDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_EXPANDIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_SOLOLECTURAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_SOLOLECTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Footer() As String
            Get
                Try 
                    Return CType(Me(Me.table_SystemMenu.SYSM_SDONAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor del Data porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_SystemMenu.SYSM_SDONAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
