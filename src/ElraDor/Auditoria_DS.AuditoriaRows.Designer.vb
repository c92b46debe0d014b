Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Auditoria_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AuditoriaMuestrasRow
        Inherits Global.System.Data.DataRow
        
        Private _sampleTable As AUDITORIA_MuestrasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idmuestraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idmuestra' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idmuestraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CollectionDate() As Date
            Get
                Try 
                    Return CType(Me(Me._sampleTable.fechacreoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechacreo' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.fechacreoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me._sampleTable.fechaactColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechaact' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.fechaactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnalysisDate() As Date
            Get
                Try 
                    Return CType(Me(Me._sampleTable.horacreoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horacreo' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.horacreoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReportDate() As Date
            Get
                Try 
                    Return CType(Me(Me._sampleTable.horaactColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horaact' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.horaactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleCode() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.desproyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desproyecto' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.desproyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleLabel() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.desprocesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desproceso' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.desprocesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleOrigin() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.desprogramaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desprograma' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.desprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleNotes() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.desobjetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desobjeto' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.desobjetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BatchNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._sampleTable.iddesvioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iddesvio' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.iddesvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me._sampleTable.desdesvioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desdesvio' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.desdesvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Container() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'producto' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me._sampleTable.cantidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Volume() As Double
            Get
                Try 
                    Return CType(Me(Me._sampleTable.inartiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'inarti' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.inartiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idproyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idproyecto' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idproyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idprocesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idproceso' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idprocesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Technician() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idprogramaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idprograma' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idobjetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idobjeto' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idobjetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Replicate() As Integer
            Get
                Try 
                    Return CType(Me(Me._sampleTable.itemsxmuestraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'itemsxmuestra' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.itemsxmuestraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Try 
                    Return CType(Me(Me._sampleTable.idcuponColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idcupon' de la tabla 'AUDITORIA_Muestras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sampleTable.idcuponColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentTest() As AuditoriaProyectoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AUDITORIA_Muestras_AUDITORIA_Proyecto")),AuditoriaProyectoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AUDITORIA_Muestras_AUDITORIA_Proyecto"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class AuditoriaPruebasRow
        Inherits Global.System.Data.DataRow
        
        Private _testTable As AUDITORIA_PruebasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._testTable = CType(Me.Table,AUDITORIA_PruebasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestId() As Integer
            Get
                Return CType(Me(Me._testTable.idpruebaColumn),Integer)
            End Get
            Set
                Me(Me._testTable.idpruebaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._testTable.idmuestraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idmuestra' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.idmuestraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestName() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.idprocesomuestraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idprocesomuestra' de la tabla 'AUDITORIA_Pruebas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.idprocesomuestraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestDescription() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.desplanpruebasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desplanpruebas' de la tabla 'AUDITORIA_Pruebas' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._testTable.desplanpruebasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me._testTable.fechacreoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechacreo' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.fechacreoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me._testTable.fechaactColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechaact' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.fechaactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Attachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me._testTable.RowVersionColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RowVersion' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.RowVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me._testTable.iditemxprocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iditemxproc' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.iditemxprocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.idejecucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idejecucion' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.idejecucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.archivo_platilloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_platillo' de la tabla 'AUDITORIA_Pruebas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.archivo_platilloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedDate() As Date
            Get
                Try 
                    Return CType(Me(Me._testTable.fecha_archivo_de_platilloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_archivo_de_platillo' de la tabla 'AUDITORIA_Pruebas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.fecha_archivo_de_platilloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdatedDate() As Date
            Get
                Try 
                    Return CType(Me(Me._testTable.archivo_lcuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_lcu' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.archivo_lcuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Try 
                    Return CType(Me(Me._testTable.fecha_archivo_lcuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_archivo_lcu' de la tabla 'AUDITORIA_Pruebas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.fecha_archivo_lcuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property [Operator]() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.archivo_pimer_reporte_de_control_procesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_pimer_reporte_de_control_proceso' de la tabla 'AUD"& _ 
                            "ITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.archivo_pimer_reporte_de_control_procesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Equipment() As String
            Get
                Try 
                    Return CType(Me(Me._testTable.programar_pruebasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'programar_pruebas' de la tabla 'AUDITORIA_Pruebas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.programar_pruebasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Temperature() As Double
            Get
                Try 
                    Return CType(Me(Me._testTable.die_lote_planoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'die_lote_plano' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.die_lote_planoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Humidity() As Double
            Get
                Try 
                    Return CType(Me(Me._testTable.aerial_imageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aerial_image' de la tabla 'AUDITORIA_Pruebas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._testTable.aerial_imageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Samples() As AuditoriaMuestrasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_AUDITORIA_Muestras")),AuditoriaMuestrasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_AUDITORIA_Muestras"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Results() As DetalleCuentaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_DetalleCuenta")),DetalleCuentaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_DetalleCuenta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As TestNoteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_Notas")),TestNoteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AUDITORIA_Pruebas_Notas"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ResumenProyectoRow
        Inherits Global.System.Data.DataRow
        
        Private _resumenProyectoTable As ResumenProyectoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._resumenProyectoTable = CType(Me.Table,ResumenProyectoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectId() As Integer
            Get
                Try 
                    Return CType(Me(Me._resumenProyectoTable.iditemxprocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iditemxproc' de la tabla 'ResumenProyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._resumenProyectoTable.iditemxprocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectCode() As String
            Get
                Return CType(Me(Me._resumenProyectoTable.idpruebasColumn),String)
            End Get
            Set
                Me(Me._resumenProyectoTable.idpruebasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SampleCount() As Integer
            Get
                Return CType(Me(Me._resumenProyectoTable.idmuestraColumn),Integer)
            End Get
            Set
                Me(Me._resumenProyectoTable.idmuestraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me._resumenProyectoTable.rowversion_muestrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rowversion_muestras' de la tabla 'ResumenProyecto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._resumenProyectoTable.rowversion_muestrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Budget() As Double
            Get
                Try 
                    Return CType(Me(Me._resumenProyectoTable.productoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'producto' de la tabla 'ResumenProyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._resumenProyectoTable.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Progress() As Double
            Get
                Try 
                    Return CType(Me(Me._resumenProyectoTable.cantidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'ResumenProyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._resumenProyectoTable.cantidadColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
