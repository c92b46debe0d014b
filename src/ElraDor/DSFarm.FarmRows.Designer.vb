Namespace ElraDor
Partial Public Class DSFarm
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class FormaFarmaceuticaRow
        Inherits Global.System.Data.DataRow
        
        Private _formaFarmaceuticaTable As FARM_FormasFarmaceuticasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaName() As String
            Get
                Try 
                    Return CType(Me(Me._formaFarmaceuticaTable.FORMFARM_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FORMFARM_Descripcion' de la tabla 'FARM_FormasFarmaceuticas' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._formaFarmaceuticaTable.FORMFARM_DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaCount() As Integer
            Get
                Return CType(Me(Me._formaFarmaceuticaTable.FORMFARM_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._formaFarmaceuticaTable.FORMFARM_CodigoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class GramajeRow
        Inherits Global.System.Data.DataRow
        
        Private _gramajeTable As FARM_GramajesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._gramajeTable = CType(Me.Table,FARM_GramajesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GramajeId() As Integer
            Get
                Return CType(Me(Me._gramajeTable.GRMJ_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._gramajeTable.GRMJ_CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GramajeOrder() As Integer
            Get
                Return CType(Me(Me._gramajeTable.TPMD_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._gramajeTable.TPMD_CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GramajeName() As String
            Get
                Try 
                    Return CType(Me(Me._gramajeTable.GRMJ_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRMJ_Descripcion' de la tabla 'FARM_Gramajes' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._gramajeTable.GRMJ_DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GramajeWeight() As Integer
            Get
                Return CType(Me(Me._gramajeTable.FORMFARM_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._gramajeTable.FORMFARM_CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaFarmaceuticaParentRow() As DSFarm.FormaFarmaceuticaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FARM_Gramajes_FARM_FormasFarmaceuticas")),DSFarm.FormaFarmaceuticaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FARM_Gramajes_FARM_FormasFarmaceuticas"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class FARM_GruposRow
        Inherits Global.System.Data.DataRow
        
        Private _grupoTable As FARM_GruposDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._grupoTable = CType(Me.Table,FARM_GruposDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoId() As Integer
            Get
                Return CType(Me(Me._grupoTable.GRP_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._grupoTable.GRP_CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_GrupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Grupo' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_GrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_GrupoEmpresarialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_GrupoEmpresarial' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_GrupoEmpresarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoParentId() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_TipoFarmaciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_TipoFarmacia' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_TipoFarmaciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoStock() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_CategoriaClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_CategoriaCliente' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_CategoriaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_TamanoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_TamanoCliente' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_TamanoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoCode() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_IDGrupoOsirisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_IDGrupoOsiris' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_IDGrupoOsirisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoTitle() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_NumeroGrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_NumeroGrupo' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_NumeroGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoNote() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_NumeroSubgrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_NumeroSubgrupo' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_NumeroSubgrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoAlias() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_IDGrandpadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_IDGrandpadre' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_IDGrandpadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoRef() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_IDPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_IDPadre' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_IDPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoLabel() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Nombre' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoSummary() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Representante' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_RepresentanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoDetail() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Telefono1' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_Telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoQuantity() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_TipoClienteGrupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_TipoClienteGrupo' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_TipoClienteGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoRatio() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_PorcentajeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Porcentaje' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_PorcentajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoCategory() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Telefono2' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoGroupCode() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Fax' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoFactor() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_CodigoAsignadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_CodigoAsignado' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_CodigoAsignadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_EspecialidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Especialidad' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_EspecialidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoTare() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_PorcentajeUtilidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_PorcentajeUtilidad' de la tabla 'FARM_Grupos' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_PorcentajeUtilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoNetWeight() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_ExistenciaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Existencia' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_ExistenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoStartDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FechaUltimaCompraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_FechaUltimaCompra' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FechaUltimaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoEndDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FechaIngresoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_FechaIngreso' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FechaIngresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoCreatedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FechaModificacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_FechaModificacion' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FechaModificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoOrderCount() As Integer
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_DescuentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Descuento' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoMinValue() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_ExistenciaEnTransitoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_ExistenciaEnTransito' de la tabla 'FARM_Grupos' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_ExistenciaEnTransitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoMaxValue() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FactorConversionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_FactorConversion' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FactorConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoUpdatedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_FechaReactivacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_FechaReactivacion' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_FechaReactivacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoSuffix() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Municipio' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoPrefix() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Departamento' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_DepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoNumber() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Pais' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoPlace() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_ClasificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Clasificacion' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_ClasificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoUnit() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_CategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Categoria' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoStatus() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_UsuarioIngresoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_UsuarioIngreso' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_UsuarioIngresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoOwner() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_ModificadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_ModificadoPor' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_ModificadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoRemark() As String
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_DepositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Deposito' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_DepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_MontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Monto' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_MontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_PrecioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Precio' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrupoRate() As Double
            Get
                Try 
                    Return CType(Me(Me._grupoTable.GRP_TasaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRP_Tasa' de la tabla 'FARM_Grupos' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._grupoTable.GRP_TasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GramajeParentRow() As DSFarm.GramajeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FARM_Grupos_FARM_Gramajes")),DSFarm.GramajeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FARM_Grupos_FARM_Gramajes"))
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
