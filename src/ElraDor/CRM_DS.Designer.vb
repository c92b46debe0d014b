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
        Public Property ParentRow() As CRM_DS.ParentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CRM_Proyecto_CRM_Proyectos_Relaciones")),CRM_DS.ParentRow)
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
    
End Class
End Namespace
