Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RelacionesRow
        Inherits Global.System.Data.DataRow
        
        Private _relacionesTable As RelacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;Total&apos;, en la tabla &apos;Relaciones&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.idproveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;idproveedor&apos;, en la tabla &apos;Relaciones&apos;, es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.idproveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.cargoprovColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;cargoprov&apos;, en la tabla &apos;Relaciones&apos;, es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.cargoprovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.iddeudorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;iddeudor&apos;, en la tabla &apos;Relaciones&apos;, es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.iddeudorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationDescription() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.numrelacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;numrelacion&apos;, en la tabla &apos;Relaciones&apos;, es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.numrelacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaParent() As ChequeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Relaciones_CUENTAS")),ChequeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Relaciones_CUENTAS"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ProveedoresRow2
        Inherits Global.System.Data.DataRow
        
        Private _providersTable As ProveedoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._providersTable = CType(Me.Table,ProveedoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderId() As Integer
            Get
                Return CType(Me(Me._providersTable.noproveedorColumn),Integer)
            End Get
            Set
                Me(Me._providersTable.noproveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderName() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.razon_socialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;razon_social&apos;, en la tabla &apos;Proveedores&apos;,"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.razon_socialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderAddress() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.rfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;rfc&apos;, en la tabla &apos;Proveedores&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.rfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderPhone() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.domicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;domicilio&apos;, en la tabla &apos;Proveedores&apos;, es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.domicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderEmail() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.coloniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;colonia&apos;, en la tabla &apos;Proveedores&apos;, es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.coloniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderFax() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.noexteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;noexterior&apos;, en la tabla &apos;Proveedores&apos;, es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.noexteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderTaxId() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.nointeriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;nointerior&apos;, en la tabla &apos;Proveedores&apos;, es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.nointeriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderCity() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.paisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;pais&apos;, en la tabla &apos;Proveedores&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderCountry() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;estado&apos;, en la tabla &apos;Proveedores&apos;, es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderContact() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;ciudad&apos;, en la tabla &apos;Proveedores&apos;, es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderWebsite() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.codigo_postalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;codigo_postal&apos;, en la tabla &apos;Proveedores&apos;, e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.codigo_postalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderNotes() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.curpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;curp&apos;, en la tabla &apos;Proveedores&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.curpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderBank() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;telefono1&apos;, en la tabla &apos;Proveedores&apos;, es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProviderAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me._providersTable.telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;telefono2&apos;, en la tabla &apos;Proveedores&apos;, es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._providersTable.telefono2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class CUENTAS2Row
        Inherits Global.System.Data.DataRow
        
        Private _accounts2Table As CUENTAS2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._accounts2Table = CType(Me.Table,CUENTAS2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountCode() As String
            Get
                Return CType(Me(Me._accounts2Table.CODIGOColumn),String)
            End Get
            Set
                Me(Me._accounts2Table.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountLevel() As Integer
            Get
                Return CType(Me(Me._accounts2Table.IDCUENTAColumn),Integer)
            End Get
            Set
                Me(Me._accounts2Table.IDCUENTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountTitle() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CONCEPTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;CONCEPTO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CONCEPTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountGroupName() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.BALANZAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;BALANZA&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.BALANZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpeningBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.SALDOAFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;SALDOAF&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.SALDOAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.FUSIONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;FUSION&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.FUSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CATALOGOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;CATALOGO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CATALOGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountKind() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.IDTIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;IDTIPO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.IDTIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DebitTotal() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.INICIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;INICIO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.INICIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreditTotal() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CARGOSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;CARGOS&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CARGOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NetBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.ABONOSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;ABONOS&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.ABONOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreviousBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.ACUMULADOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;ACUMULADO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.ACUMULADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.ENEROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;ENERO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.ENEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.FEBREROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;FEBRERO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.FEBREROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdjustmentAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.MARZOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;MARZO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.MARZOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosingBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.ABRILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;ABRIL&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.ABRILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BudgetAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.MAYOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;MAYO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.MAYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.JUNIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;JUNIO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.JUNIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReserveAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.JULIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;JULIO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.JULIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProvisionAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.AGOSTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;AGOSTO&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.AGOSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccrualAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.SEPTIEMBREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;SEPTIEMBRE&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.SEPTIEMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeferredAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.OCTUBREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;OCTUBRE&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.OCTUBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrossAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.NOVIEMBREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;NOVIEMBRE&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.NOVIEMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NetAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.DICIEMBREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;DICIEMBRE&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.DICIEMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiscountAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.totaliiiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;totaliii&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.totaliiiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebateAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.totaliviColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;totalivi&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.totaliviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SurplusAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.totalvColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna &apos;totalv&apos;, en la tabla &apos;CUENTAS2&apos;, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.totalvColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
