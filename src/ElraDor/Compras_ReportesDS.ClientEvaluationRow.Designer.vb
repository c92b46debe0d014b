Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Compras_ReportesDS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ClientEvaluationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RECOMENDACIONES_CREDITICIAS() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.RECOMENDACIONES_CREDITICIASColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECOMENDACIONES_CREDITICIAS' en la tabla 'Clientes_Evaluaciones"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.RECOMENDACIONES_CREDITICIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CONSIDERACIONES() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.CONSIDERACIONESColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONSIDERACIONES' en la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.CONSIDERACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CONDICION_PAGA() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.CONDICION_PAGAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONDICION_PAGA' en la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.CONDICION_PAGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property REPORTE_BURO_CREDITO() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.REPORTE_BURO_CREDITOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REPORTE_BURO_CREDITO' en la tabla 'Clientes_Evaluaciones' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.REPORTE_BURO_CREDITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FECHA_APERTURA() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.FECHA_APERTURAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_APERTURA' en la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.FECHA_APERTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GIRO_EMPRESA() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.GIRO_EMPRESAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GIRO_EMPRESA' en la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.GIRO_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VALOR_AGREGADO() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.VALOR_AGREGADOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VALOR_AGREGADO' en la tabla 'Clientes_Evaluaciones' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.VALOR_AGREGADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RENTABILIDAD() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.RENTABILIDADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RENTABILIDAD' en la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.RENTABILIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MOLDE_PROPIO() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MOLDE_PROPIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MOLDE_PROPIO' en la tabla 'Clientes_Evaluaciones' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MOLDE_PROPIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COMPARATIVO_CALIDAD() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.COMPARATIVO_CALIDADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMPARATIVO_CALIDAD' en la tabla 'Clientes_Evaluaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.COMPARATIVO_CALIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HISTORIAL_PROVEEDOR() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.HISTORIAL_PROVEEDORColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HISTORIAL_PROVEEDOR' en la tabla 'Clientes_Evaluaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.HISTORIAL_PROVEEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VOLUMEN_PRODUCTOS() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.VOLUMEN_PRODUCTOSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VOLUMEN_PRODUCTOS' en la tabla 'Clientes_Evaluaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.VOLUMEN_PRODUCTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UBICACION_GEOGRAFICA() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.UBICACION_GEOGRAFICAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UBICACION_GEOGRAFICA' en la tabla 'Clientes_Evaluaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.UBICACION_GEOGRAFICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COMUNICACION_RESPUESTA() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.COMUNICACION_RESPUESTAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMUNICACION_RESPUESTA' en la tabla 'Clientes_Evaluaciones'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.COMUNICACION_RESPUESTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ATENCION_URGENCIAS() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.ATENCION_URGENCIASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ATENCION_URGENCIAS' en la tabla 'Clientes_Evaluaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.ATENCION_URGENCIASColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class Productos_SubProductosRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductos_SubProductos As Productos_SubProductosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductos_SubProductos = CType(Me.Table,Productos_SubProductosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KARDEX_ID() As Integer
            Get
                Return CType(Me(Me.tableProductos_SubProductos.KARDEX_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableProductos_SubProductos.KARDEX_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRODUCTO_DESCRIPCION() As String
            Get
                Return CType(Me(Me.tableProductos_SubProductos.PRODUCTO_DESCRIPCIONColumn),String)
            End Get
            Set
                Me(Me.tableProductos_SubProductos.PRODUCTO_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SUBPRODUCTO_DESCRIPCION() As String
            Get
                Return CType(Me(Me.tableProductos_SubProductos.SUBPRODUCTO_DESCRIPCIONColumn),String)
            End Get
            Set
                Me(Me.tableProductos_SubProductos.SUBPRODUCTO_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NECESIDAD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.NECESIDADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NECESIDAD' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.NECESIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MODELO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.MODELOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MODELO' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.MODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SERIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.SERIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SERIE' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.SERIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MOTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.MOTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MOTOR' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.MOTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TRANSMISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.TRANSMISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANSMISION' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.TRANSMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TONELADAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.TONELADASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KARDEX_SUBPRODUCTO_CODIGO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.KARDEX_SUBPRODUCTO_CODIGOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'KARDEX_SUBPRODUCTO_CODIGO' en la tabla 'Productos_SubProductos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.KARDEX_SUBPRODUCTO_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OPERACION_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.OPERACION_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OPERACION_ID' en la tabla 'Productos_SubProductos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.OPERACION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SUBPRODUCTO_DESCRIPCION_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.SUBPRODUCTO_DESCRIPCION_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUBPRODUCTO_DESCRIPCION_2' en la tabla 'Productos_SubProducto"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.SUBPRODUCTO_DESCRIPCION_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DATO1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.DATO1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DATO1' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.DATO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DATO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_SubProductos.DATO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DATO2' en la tabla 'Productos_SubProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_SubProductos.DATO2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ProductosEquivalenciasRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductos_Equivalencias As Productos_EquivalenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductos_Equivalencias = CType(Me.Table,Productos_EquivalenciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KARDEX_ID() As Integer
            Get
                Return CType(Me(Me.tableProductos_Equivalencias.KARDEX_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.KARDEX_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRODUCTO_DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.PRODUCTO_DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO_DESCRIPCION' en la tabla 'Productos_Equivalencias"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.PRODUCTO_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRODUCTO_EQUIVALENTE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO_EQUIVALENTE_ID' en la tabla 'Productos_Equivalencia"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRODUCTO_EQUIVALENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO_EQUIVALENTE' en la tabla 'Productos_Equivalencias' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KARDEX_SUBPRODUCTO_CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.KARDEX_SUBPRODUCTO_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'KARDEX_SUBPRODUCTO_CODIGO' en la tabla 'Productos_Equivalenc"& _ 
                            "ias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.KARDEX_SUBPRODUCTO_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRODUCTO_EQUIVALENTE_NOM_PRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTE_NOM_PROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO_EQUIVALENTE_NOM_PRO' en la tabla 'Productos_Equival"& _ 
                            "encias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.PRODUCTO_EQUIVALENTE_NOM_PROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COSTO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_Equivalencias.COSTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COSTO' en la tabla 'Productos_Equivalencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_Equivalencias.COSTOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class InventarioRow
        Inherits Global.System.Data.DataRow
        
        Private _inventoryTable As InventarioTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._inventoryTable = CType(Me.Table,InventarioTblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COD_INVENTARIO() As Integer
            Get
                Return CType(Me(Me._inventoryTable.COD_INVENTARIOColumn),Integer)
            End Get
            Set
                Me(Me._inventoryTable.COD_INVENTARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DESCRIPCION_INVENTARIO() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.DESCRIPCION_INVENTARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION_INVENTARIO' en la tabla 'InventarioTbl' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.DESCRIPCION_INVENTARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TIPO_INVENTARIO() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.TIPO_INVENTARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_INVENTARIO' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.TIPO_INVENTARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EXISTENCIAS() As Double
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.EXISTENCIASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXISTENCIAS' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.EXISTENCIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property INVENTARIO_MINIMO() As Integer
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.INVENTARIO_MINIMOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INVENTARIO_MINIMO' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.INVENTARIO_MINIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PAPELERIA() As Double
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.PAPELERIAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAPELERIA' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.PAPELERIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COD_PROVEEDOR() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.COD_PROVEEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_PROVEEDOR' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.COD_PROVEEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FECHA_ULT_ENTRADA() As Date
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.FECHA_ULT_ENTRADAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_ULT_ENTRADA' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.FECHA_ULT_ENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FECHA_ULT_SALIDA() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.FECHA_ULT_SALIDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_ULT_SALIDA' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.FECHA_ULT_SALIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AUTORIZADO_CAJA() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.AUTORIZADO_CAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AUTORIZADO_CAJA' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.AUTORIZADO_CAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PRECIO_MAQUILA() As Double
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.PRECIO_MAQUILAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRECIO_MAQUILA' en la tabla 'InventarioTbl' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.PRECIO_MAQUILAColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
