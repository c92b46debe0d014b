Namespace ElraDor
Partial Friend NotInheritable Class CRM_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class Attachment
        Inherits Global.System.Data.DataRow
        
        Private exrs As CRM_ProyectoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText1() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.TituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Titulo' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.TituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText2() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText3() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Responsable' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText4() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText5() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.DescripcionExtensaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionExtensa' en la tabla 'CRM_Proyecto' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.DescripcionExtensaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText6() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.CodigoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoCliente' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.CodigoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText7() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.CodigoReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoReferencia' en la tabla 'CRM_Proyecto' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.exrs.CodigoReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText8() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.CuentaContableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaContable' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.CuentaContableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectText9() As String
            Get
                Try 
                    Return CType(Me(Me.exrs.CuentaOrdenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaOrden' en la tabla 'CRM_Proyecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exrs.CuentaOrdenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentRow() As CRM_DS.Attachment
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CRM_Proyecto_CRM_Proyectos_Relaciones")),CRM_DS.Attachment)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CRM_Proyecto_CRM_Proyectos_Relaciones"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ProjectRelationRow
        Inherits Global.System.Data.DataRow
        
        Private extg As CRM_Proyectos_RelacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.extg = CType(Me.Table,CRM_Proyectos_RelacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationNumber1() As Integer
            Get
                Return CType(Me(Me.extg.IdProyectoPocesoColumn),Integer)
            End Get
            Set
                Me(Me.extg.IdProyectoPocesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationNumber2() As Integer
            Get
                Try 
                    Return CType(Me(Me.extg.IdTareaProcesoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdTareaProceso' en la tabla 'CRM_Proyectos_Relaciones' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.extg.IdTareaProcesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationNumber3() As Integer
            Get
                Try 
                    Return CType(Me(Me.extg.IdProyectoObjetivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyectoObjetivo' en la tabla 'CRM_Proyectos_Relacion"& _ 
                            "es' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.extg.IdProyectoObjetivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelationNumber4() As Integer
            Get
                Try 
                    Return CType(Me(Me.extg.IdProyectoProcesoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyectoProceso' en la tabla 'CRM_Proyectos_Relacio"& _ 
                            "nes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.extg.IdProyectoProcesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjectRow() As CRM_DS.Attachment
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CRM_Proyecto_CRM_Proyectos_Relaciones")),CRM_DS.Attachment)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CRM_Proyecto_CRM_Proyectos_Relaciones"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class TaskLinkRow
        Inherits Global.System.Data.DataRow
        
        Private exts As CRM_TareasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.exts = CType(Me.Table,CRM_TareasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskNumber1() As Integer
            Get
                Return CType(Me(Me.exts.IdTareaColumn),Integer)
            End Get
            Set
                Me(Me.exts.IdTareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskDate1() As Date
            Get
                Return CType(Me(Me.exts.FechaCreacionColumn),Date)
            End Get
            Set
                Me(Me.exts.FechaCreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.exts.FechaComprometidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaComprometida' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.FechaComprometidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.exts.FechaEstimadaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaEstimada' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.FechaEstimadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskNumber2() As Integer
            Get
                Try 
                    Return CType(Me(Me.exts.DuracionEstimadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DuracionEstimada' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.DuracionEstimadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText1() As String
            Get
                Try 
                    Return CType(Me(Me.exts.InstruccionTareaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'InstruccionTarea' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.InstruccionTareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskNumber3() As Integer
            Get
                Try 
                    Return CType(Me(Me.exts.PorcentajeTareaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcentajeTarea' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.PorcentajeTareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskDate4() As Date
            Get
                Try 
                    Return CType(Me(Me.exts.FechaCambioEstadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCambioEstado' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.FechaCambioEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText2() As String
            Get
                Try 
                    Return CType(Me(Me.exts.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Responsable' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText3() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdResponsable' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText4() As String
            Get
                Try 
                    Return CType(Me(Me.exts.ViewerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Viewer' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.ViewerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText5() As String
            Get
                Try 
                    Return CType(Me(Me.exts.AsignadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asignado' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.AsignadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText6() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdAsignadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdAsignado' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdAsignadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText7() As String
            Get
                Try 
                    Return CType(Me(Me.exts.ViewerAsignadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ViewerAsignado' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.ViewerAsignadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText8() As String
            Get
                Try 
                    Return CType(Me(Me.exts.EtiquetasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Etiquetas' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.EtiquetasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText9() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyecto' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText10() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdProyectoGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyectoGroup' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdProyectoGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskNumber4() As Integer
            Get
                Try 
                    Return CType(Me(Me.exts.IdProyectoObjetivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyectoObjetivo' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdProyectoObjetivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText11() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdUser' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.exts.HoyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Hoy' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.HoyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText12() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdEstadoTareaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdEstadoTarea' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdEstadoTareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskDate5() As Date
            Get
                Try 
                    Return CType(Me(Me.exts.FechaCreacionTareaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCreacionTarea' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.FechaCreacionTareaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText13() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdCliente' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskNumber5() As Integer
            Get
                Try 
                    Return CType(Me(Me.exts.FechaDiasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDias' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.FechaDiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText14() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdTareaTicketKissColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdTareaTicketKiss' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdTareaTicketKissColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText15() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdProyecto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdProyecto2' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdProyecto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText16() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdTareaPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdTareaPadre' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdTareaPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText17() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdSegundoResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdSegundoResponsable' en la tabla 'CRM_Tareas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdSegundoResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText18() As String
            Get
                Try 
                    Return CType(Me(Me.exts.SegundoResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SegundoResponsable' en la tabla 'CRM_Tareas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.exts.SegundoResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText19() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IdTareaTicketAtencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdTareaTicketAtencion' en la tabla 'CRM_Tareas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IdTareaTicketAtencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText20() As String
            Get
                Try 
                    Return CType(Me(Me.exts.ViewerSegundoResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ViewerSegundoResponsable' en la tabla 'CRM_Tareas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.ViewerSegundoResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskText21() As String
            Get
                Try 
                    Return CType(Me(Me.exts.IndicacionDocPilotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndicacionDocPiloto' en la tabla 'CRM_Tareas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.exts.IndicacionDocPilotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaskAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.exts.PrioridadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Prioridad' en la tabla 'CRM_Tareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.exts.PrioridadColumn) = value
            End Set
        End Property
        
    End Class
    
    
    Private tableCRM_Proyecto As CRM_ProyectoDataTable
    
    Private tableCRM_Proyectos_Relaciones As CRM_Proyectos_RelacionesDataTable
    
    Private tableCRM_Tareas As CRM_TareasDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property CRM_Proyecto() As CRM_ProyectoDataTable
        Get
            Return Me.tableCRM_Proyecto
        End Get
    End Property
    
    Public ReadOnly Property CRM_Proyectos_Relaciones() As CRM_Proyectos_RelacionesDataTable
        Get
            Return Me.tableCRM_Proyectos_Relaciones
        End Get
    End Property
    
    Public ReadOnly Property CRM_Tareas() As CRM_TareasDataTable
        Get
            Return Me.tableCRM_Tareas
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "CRM_DS"
        Me.tableCRM_Proyecto = New CRM_ProyectoDataTable()
        MyBase.Tables.Add(Me.tableCRM_Proyecto)
        Me.tableCRM_Proyectos_Relaciones = New CRM_Proyectos_RelacionesDataTable()
        MyBase.Tables.Add(Me.tableCRM_Proyectos_Relaciones)
        Me.tableCRM_Tareas = New CRM_TareasDataTable()
        MyBase.Tables.Add(Me.tableCRM_Tareas)
    End Sub
    
    
    Public Class CRM_ProyectoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Attachment)
        
        Private columnTitulo As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnResponsable As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcionExtensa As Global.System.Data.DataColumn
        
        Private columnCodigoCliente As Global.System.Data.DataColumn
        
        Private columnCodigoReferencia As Global.System.Data.DataColumn
        
        Private columnCuentaContable As Global.System.Data.DataColumn
        
        Private columnCuentaOrden As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CRM_Proyecto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo
            End Get
        End Property
        
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        Public ReadOnly Property ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable
            End Get
        End Property
        
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        Public ReadOnly Property DescripcionExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionExtensa
            End Get
        End Property
        
        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property
        
        Public ReadOnly Property CodigoReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoReferencia
            End Get
        End Property
        
        Public ReadOnly Property CuentaContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaContable
            End Get
        End Property
        
        Public ReadOnly Property CuentaOrdenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaOrden
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As Attachment
            Get
                Return CType(Me.Rows(index),Attachment)
            End Get
        End Property
        
        Public Function NewAttachment() As Attachment
            Return CType(Me.NewRow,Attachment)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CRM_ProyectoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTitulo = MyBase.Columns("Titulo")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcionExtensa = MyBase.Columns("DescripcionExtensa")
            Me.columnCodigoCliente = MyBase.Columns("CodigoCliente")
            Me.columnCodigoReferencia = MyBase.Columns("CodigoReferencia")
            Me.columnCuentaContable = MyBase.Columns("CuentaContable")
            Me.columnCuentaOrden = MyBase.Columns("CuentaOrden")
        End Sub
        
        Private Sub InitClass()
            Me.columnTitulo = New Global.System.Data.DataColumn("Titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcionExtensa = New Global.System.Data.DataColumn("DescripcionExtensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionExtensa)
            Me.columnCodigoCliente = New Global.System.Data.DataColumn("CodigoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCliente)
            Me.columnCodigoReferencia = New Global.System.Data.DataColumn("CodigoReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoReferencia)
            Me.columnCuentaContable = New Global.System.Data.DataColumn("CuentaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaContable)
            Me.columnCuentaOrden = New Global.System.Data.DataColumn("CuentaOrden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaOrden)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Attachment(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Attachment)
        End Function
    End Class
    
    Public Class CRM_Proyectos_RelacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjectRelationRow)
        
        Private columnIdProyectoPoceso As Global.System.Data.DataColumn
        
        Private columnIdTareaProceso As Global.System.Data.DataColumn
        
        Private columnIdProyectoObjetivo As Global.System.Data.DataColumn
        
        Private columnIdProyectoProceso As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CRM_Proyectos_Relaciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdProyectoPocesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyectoPoceso
            End Get
        End Property
        
        Public ReadOnly Property IdTareaProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTareaProceso
            End Get
        End Property
        
        Public ReadOnly Property IdProyectoObjetivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyectoObjetivo
            End Get
        End Property
        
        Public ReadOnly Property IdProyectoProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyectoProceso
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRelationRow
            Get
                Return CType(Me.Rows(index),ProjectRelationRow)
            End Get
        End Property
        
        Public Function NewProjectRelationRow() As ProjectRelationRow
            Return CType(Me.NewRow,ProjectRelationRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CRM_Proyectos_RelacionesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdProyectoPoceso = MyBase.Columns("IdProyectoPoceso")
            Me.columnIdTareaProceso = MyBase.Columns("IdTareaProceso")
            Me.columnIdProyectoObjetivo = MyBase.Columns("IdProyectoObjetivo")
            Me.columnIdProyectoProceso = MyBase.Columns("IdProyectoProceso")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdProyectoPoceso = New Global.System.Data.DataColumn("IdProyectoPoceso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyectoPoceso)
            Me.columnIdTareaProceso = New Global.System.Data.DataColumn("IdTareaProceso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTareaProceso)
            Me.columnIdProyectoObjetivo = New Global.System.Data.DataColumn("IdProyectoObjetivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyectoObjetivo)
            Me.columnIdProyectoProceso = New Global.System.Data.DataColumn("IdProyectoProceso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyectoProceso)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectRelationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectRelationRow)
        End Function
    End Class
    
    Public Class CRM_TareasDataTable
        Inherits Global.System.Data.TypedTableBase(Of TaskLinkRow)
        
        Private columnIdTarea As Global.System.Data.DataColumn
        
        Private columnFechaCreacion As Global.System.Data.DataColumn
        
        Private columnFechaComprometida As Global.System.Data.DataColumn
        
        Private columnFechaEstimada As Global.System.Data.DataColumn
        
        Private columnDuracionEstimada As Global.System.Data.DataColumn
        
        Private columnInstruccionTarea As Global.System.Data.DataColumn
        
        Private columnPorcentajeTarea As Global.System.Data.DataColumn
        
        Private columnFechaCambioEstado As Global.System.Data.DataColumn
        
        Private columnResponsable As Global.System.Data.DataColumn
        
        Private columnIdResponsable As Global.System.Data.DataColumn
        
        Private columnViewer As Global.System.Data.DataColumn
        
        Private columnAsignado As Global.System.Data.DataColumn
        
        Private columnIdAsignado As Global.System.Data.DataColumn
        
        Private columnViewerAsignado As Global.System.Data.DataColumn
        
        Private columnEtiquetas As Global.System.Data.DataColumn
        
        Private columnIdProyecto As Global.System.Data.DataColumn
        
        Private columnIdProyectoGroup As Global.System.Data.DataColumn
        
        Private columnIdProyectoObjetivo As Global.System.Data.DataColumn
        
        Private columnIdUser As Global.System.Data.DataColumn
        
        Private columnHoy As Global.System.Data.DataColumn
        
        Private columnIdEstadoTarea As Global.System.Data.DataColumn
        
        Private columnFechaCreacionTarea As Global.System.Data.DataColumn
        
        Private columnIdCliente As Global.System.Data.DataColumn
        
        Private columnFechaDias As Global.System.Data.DataColumn
        
        Private columnIdTareaTicketKiss As Global.System.Data.DataColumn
        
        Private columnIdProyecto2 As Global.System.Data.DataColumn
        
        Private columnIdTareaPadre As Global.System.Data.DataColumn
        
        Private columnIdSegundoResponsable As Global.System.Data.DataColumn
        
        Private columnSegundoResponsable As Global.System.Data.DataColumn
        
        Private columnIdTareaTicketAtencion As Global.System.Data.DataColumn
        
        Private columnViewerSegundoResponsable As Global.System.Data.DataColumn
        
        Private columnIndicacionDocPiloto As Global.System.Data.DataColumn
        
        Private columnPrioridad As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CRM_Tareas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdTareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTarea
            End Get
        End Property
        
        Public ReadOnly Property FechaCreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCreacion
            End Get
        End Property
        
        Public ReadOnly Property FechaComprometidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaComprometida
            End Get
        End Property
        
        Public ReadOnly Property FechaEstimadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEstimada
            End Get
        End Property
        
        Public ReadOnly Property DuracionEstimadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuracionEstimada
            End Get
        End Property
        
        Public ReadOnly Property InstruccionTareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstruccionTarea
            End Get
        End Property
        
        Public ReadOnly Property PorcentajeTareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeTarea
            End Get
        End Property
        
        Public ReadOnly Property FechaCambioEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCambioEstado
            End Get
        End Property
        
        Public ReadOnly Property ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable
            End Get
        End Property
        
        Public ReadOnly Property IdResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdResponsable
            End Get
        End Property
        
        Public ReadOnly Property ViewerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViewer
            End Get
        End Property
        
        Public ReadOnly Property AsignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsignado
            End Get
        End Property
        
        Public ReadOnly Property IdAsignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAsignado
            End Get
        End Property
        
        Public ReadOnly Property ViewerAsignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViewerAsignado
            End Get
        End Property
        
        Public ReadOnly Property EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiquetas
            End Get
        End Property
        
        Public ReadOnly Property IdProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyecto
            End Get
        End Property
        
        Public ReadOnly Property IdProyectoGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyectoGroup
            End Get
        End Property
        
        Public ReadOnly Property IdProyectoObjetivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyectoObjetivo
            End Get
        End Property
        
        Public ReadOnly Property IdUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdUser
            End Get
        End Property
        
        Public ReadOnly Property HoyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoy
            End Get
        End Property
        
        Public ReadOnly Property IdEstadoTareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEstadoTarea
            End Get
        End Property
        
        Public ReadOnly Property FechaCreacionTareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCreacionTarea
            End Get
        End Property
        
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
            End Get
        End Property
        
        Public ReadOnly Property FechaDiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDias
            End Get
        End Property
        
        Public ReadOnly Property IdTareaTicketKissColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTareaTicketKiss
            End Get
        End Property
        
        Public ReadOnly Property IdProyecto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProyecto2
            End Get
        End Property
        
        Public ReadOnly Property IdTareaPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTareaPadre
            End Get
        End Property
        
        Public ReadOnly Property IdSegundoResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSegundoResponsable
            End Get
        End Property
        
        Public ReadOnly Property SegundoResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegundoResponsable
            End Get
        End Property
        
        Public ReadOnly Property IdTareaTicketAtencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTareaTicketAtencion
            End Get
        End Property
        
        Public ReadOnly Property ViewerSegundoResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViewerSegundoResponsable
            End Get
        End Property
        
        Public ReadOnly Property IndicacionDocPilotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicacionDocPiloto
            End Get
        End Property
        
        Public ReadOnly Property PrioridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrioridad
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TaskLinkRow
            Get
                Return CType(Me.Rows(index),TaskLinkRow)
            End Get
        End Property
        
        Public Function NewTaskLinkRow() As TaskLinkRow
            Return CType(Me.NewRow,TaskLinkRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CRM_TareasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdTarea = MyBase.Columns("IdTarea")
            Me.columnFechaCreacion = MyBase.Columns("FechaCreacion")
            Me.columnFechaComprometida = MyBase.Columns("FechaComprometida")
            Me.columnFechaEstimada = MyBase.Columns("FechaEstimada")
            Me.columnDuracionEstimada = MyBase.Columns("DuracionEstimada")
            Me.columnInstruccionTarea = MyBase.Columns("InstruccionTarea")
            Me.columnPorcentajeTarea = MyBase.Columns("PorcentajeTarea")
            Me.columnFechaCambioEstado = MyBase.Columns("FechaCambioEstado")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnIdResponsable = MyBase.Columns("IdResponsable")
            Me.columnViewer = MyBase.Columns("Viewer")
            Me.columnAsignado = MyBase.Columns("Asignado")
            Me.columnIdAsignado = MyBase.Columns("IdAsignado")
            Me.columnViewerAsignado = MyBase.Columns("ViewerAsignado")
            Me.columnEtiquetas = MyBase.Columns("Etiquetas")
            Me.columnIdProyecto = MyBase.Columns("IdProyecto")
            Me.columnIdProyectoGroup = MyBase.Columns("IdProyectoGroup")
            Me.columnIdProyectoObjetivo = MyBase.Columns("IdProyectoObjetivo")
            Me.columnIdUser = MyBase.Columns("IdUser")
            Me.columnHoy = MyBase.Columns("Hoy")
            Me.columnIdEstadoTarea = MyBase.Columns("IdEstadoTarea")
            Me.columnFechaCreacionTarea = MyBase.Columns("FechaCreacionTarea")
            Me.columnIdCliente = MyBase.Columns("IdCliente")
            Me.columnFechaDias = MyBase.Columns("FechaDias")
            Me.columnIdTareaTicketKiss = MyBase.Columns("IdTareaTicketKiss")
            Me.columnIdProyecto2 = MyBase.Columns("IdProyecto2")
            Me.columnIdTareaPadre = MyBase.Columns("IdTareaPadre")
            Me.columnIdSegundoResponsable = MyBase.Columns("IdSegundoResponsable")
            Me.columnSegundoResponsable = MyBase.Columns("SegundoResponsable")
            Me.columnIdTareaTicketAtencion = MyBase.Columns("IdTareaTicketAtencion")
            Me.columnViewerSegundoResponsable = MyBase.Columns("ViewerSegundoResponsable")
            Me.columnIndicacionDocPiloto = MyBase.Columns("IndicacionDocPiloto")
            Me.columnPrioridad = MyBase.Columns("Prioridad")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdTarea = New Global.System.Data.DataColumn("IdTarea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTarea)
            Me.columnFechaCreacion = New Global.System.Data.DataColumn("FechaCreacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCreacion)
            Me.columnFechaComprometida = New Global.System.Data.DataColumn("FechaComprometida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaComprometida)
            Me.columnFechaEstimada = New Global.System.Data.DataColumn("FechaEstimada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEstimada)
            Me.columnDuracionEstimada = New Global.System.Data.DataColumn("DuracionEstimada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuracionEstimada)
            Me.columnInstruccionTarea = New Global.System.Data.DataColumn("InstruccionTarea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstruccionTarea)
            Me.columnPorcentajeTarea = New Global.System.Data.DataColumn("PorcentajeTarea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeTarea)
            Me.columnFechaCambioEstado = New Global.System.Data.DataColumn("FechaCambioEstado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCambioEstado)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnIdResponsable = New Global.System.Data.DataColumn("IdResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdResponsable)
            Me.columnViewer = New Global.System.Data.DataColumn("Viewer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewer)
            Me.columnAsignado = New Global.System.Data.DataColumn("Asignado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsignado)
            Me.columnIdAsignado = New Global.System.Data.DataColumn("IdAsignado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAsignado)
            Me.columnViewerAsignado = New Global.System.Data.DataColumn("ViewerAsignado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewerAsignado)
            Me.columnEtiquetas = New Global.System.Data.DataColumn("Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiquetas)
            Me.columnIdProyecto = New Global.System.Data.DataColumn("IdProyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyecto)
            Me.columnIdProyectoGroup = New Global.System.Data.DataColumn("IdProyectoGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyectoGroup)
            Me.columnIdProyectoObjetivo = New Global.System.Data.DataColumn("IdProyectoObjetivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyectoObjetivo)
            Me.columnIdUser = New Global.System.Data.DataColumn("IdUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdUser)
            Me.columnHoy = New Global.System.Data.DataColumn("Hoy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoy)
            Me.columnIdEstadoTarea = New Global.System.Data.DataColumn("IdEstadoTarea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEstadoTarea)
            Me.columnFechaCreacionTarea = New Global.System.Data.DataColumn("FechaCreacionTarea", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCreacionTarea)
            Me.columnIdCliente = New Global.System.Data.DataColumn("IdCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCliente)
            Me.columnFechaDias = New Global.System.Data.DataColumn("FechaDias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDias)
            Me.columnIdTareaTicketKiss = New Global.System.Data.DataColumn("IdTareaTicketKiss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTareaTicketKiss)
            Me.columnIdProyecto2 = New Global.System.Data.DataColumn("IdProyecto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProyecto2)
            Me.columnIdTareaPadre = New Global.System.Data.DataColumn("IdTareaPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTareaPadre)
            Me.columnIdSegundoResponsable = New Global.System.Data.DataColumn("IdSegundoResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSegundoResponsable)
            Me.columnSegundoResponsable = New Global.System.Data.DataColumn("SegundoResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegundoResponsable)
            Me.columnIdTareaTicketAtencion = New Global.System.Data.DataColumn("IdTareaTicketAtencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTareaTicketAtencion)
            Me.columnViewerSegundoResponsable = New Global.System.Data.DataColumn("ViewerSegundoResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewerSegundoResponsable)
            Me.columnIndicacionDocPiloto = New Global.System.Data.DataColumn("IndicacionDocPiloto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicacionDocPiloto)
            Me.columnPrioridad = New Global.System.Data.DataColumn("Prioridad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrioridad)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaskLinkRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaskLinkRow)
        End Function
    End Class
    
    Partial Public NotInheritable Class Attachment
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.exrs = CType(Me.Table,CRM_ProyectoDataTable)
        End Sub
    End Class
    
End Class
End Namespace
