Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class NominaInfoRow
        Inherits Global.System.Data.DataRow
        
        Private _infoTable As RRHH_NominaInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsActive2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_requiere_auxalimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_requiere_auxalim' en la tabla 'RRHH_NominaInfo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_requiere_auxalimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_cta_nomina_affectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_nomina_affected' en la tabla 'RRHH_NominaInfo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_cta_nomina_affectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseSalary() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_porcent_aux_alimentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_porcent_aux_alimento' en la tabla 'RRHH_NominaInfo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_porcent_aux_alimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code2() As String
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_cta_auxalim_debitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_auxalim_debit' en la tabla 'RRHH_NominaInfo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_cta_auxalim_debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_cta_auxalim_creditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_auxalim_credit' en la tabla 'RRHH_NominaInfo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_cta_auxalim_creditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Years2() As Integer
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_jornada_basicaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_jornada_basica' en la tabla 'RRHH_NominaInfo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_jornada_basicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_fecha_vig_costxempColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_vig_costxemp' en la tabla 'RRHH_NominaInfo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_fecha_vig_costxempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_fecha_anulacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_anulacion' en la tabla 'RRHH_NominaInfo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_fecha_anulacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes2() As String
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_usuario_anulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_usuario_anula' en la tabla 'RRHH_NominaInfo' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_usuario_anulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bonus2() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_jornada_part_horaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_jornada_part_hora' en la tabla 'RRHH_NominaInfo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_jornada_part_horaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Allowance2() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_difcambio_salarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_difcambio_salario' en la tabla 'RRHH_NominaInfo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_difcambio_salarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Deduction2() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_pension_ingresoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_pension_ingreso' en la tabla 'RRHH_NominaInfo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_pension_ingresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax2() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_retiro_ingresoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_retiro_ingreso' en la tabla 'RRHH_NominaInfo' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_retiro_ingresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Commission() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_patrocinadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_patrocinado' en la tabla 'RRHH_NominaInfo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_patrocinadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dependents() As Integer
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_salario_base_obligColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_salario_base_oblig' en la tabla 'RRHH_NominaInfo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_salario_base_obligColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HireDate2() As Date
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_fecha_no_cesantiasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_no_cesantias' en la tabla 'RRHH_NominaInfo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_fecha_no_cesantiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReviewDate() As Date
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_no_cesantias_firstmonthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_no_cesantias_firstmonth' en la tabla 'RRHH_NominaInfo' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_no_cesantias_firstmonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Title2() As String
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_concepto_salario_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_concepto_salario_date' en la tabla 'RRHH_NominaInfo' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_concepto_salario_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Overtime() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_lugar_cumple_recargoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_lugar_cumple_recargo' en la tabla 'RRHH_NominaInfo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_lugar_cumple_recargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Insurance() As Double
            Get
                Try 
                    Return CType(Me(Me._infoTable.rle_permitidos_hecurposfactColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_permitidos_hecurposfact' en la tabla 'RRHH_NominaInfo' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoTable.rle_permitidos_hecurposfactColumn) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents the strongly named DataRow containing related data.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Employee() As NominaDetalleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RRHH_NovimesRRHH_NominaInfo")),NominaDetalleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RRHH_NovimesRRHH_NominaInfo"))
            End Set
        End Property
        
        '''<summary>
        '''Represents the strongly named DataRow containing related data.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contract() As RegistrosPatronalesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("re_comprobar_distribfact_jorn_bas")),RegistrosPatronalesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("re_comprobar_distribfact_jorn_bas"))
            End Set
        End Property
        
        '''<summary>
        '''Represents the strongly named DataRow containing related data.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As DepartmentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("re_check_distributionbasic_nomman")),DepartmentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("re_check_distributionbasic_nomman"))
            End Set
        End Property
        
        '''<summary>
        '''Represents the strongly named DataRow containing related data.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Job() As JobRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("re_check_categorynomman")),JobRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("re_check_categorynomman"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class NominaPrestacionesRow
        Inherits Global.System.Data.DataRow
        
        Private _prestacionesTable As RRHH_NominaPrestacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._prestacionesTable = CType(Me.Table,RRHH_NominaPrestacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me._prestacionesTable.IDNominaPrestacionesColumn),Integer)
            End Get
            Set
                Me(Me._prestacionesTable.IDNominaPrestacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Period() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IDNominaInfoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_gen_intcens' en la tabla 'RRHH_NominaPrestaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IDNominaInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IDPrestacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_debitsena' en la tabla 'RRHH_NominaPrestaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IDPrestacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.ISRGravadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_prima_real_day' en la tabla 'RRHH_NominaPrestaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.ISRGravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseValue() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.ISRExentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_sub_cubierto' en la tabla 'RRHH_NominaPrestaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.ISRExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ceiling() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IMSSGravadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_aux_trans_cubierta' en la tabla 'RRHH_NominaPrestaciones"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IMSSGravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Floor() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IMSSExentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_aux_hijos_cubierto' en la tabla 'RRHH_NominaPrestaciones'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IMSSExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Factor() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_aux_nocturno_cubierto' en la tabla 'RRHH_NominaPrestacio"& _ 
                            "nes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Months() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IDPrestamoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_senadeb' en la tabla 'RRHH_NominaPrestaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IDPrestamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Percent() As Double
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.DeduccionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_turno_diurno_jnc' en la tabla 'RRHH_NominaPrestaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.DeduccionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidFrom() As Date
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_emision' en la tabla 'RRHH_NominaPrestaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.ConceptoAdicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_usuario_emitio' en la tabla 'RRHH_NominaPrestaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.ConceptoAdicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.U_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_usuario_anulo' en la tabla 'RRHH_NominaPrestaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.CreatedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_tipo_pago' en la tabla 'RRHH_NominaPrestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.CreatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_grab' en la tabla 'RRHH_NominaPrestaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.CreatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.ModifiedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_fecha_anulacion' en la tabla 'RRHH_NominaPrestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.ModifiedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.PartidaPresupuestalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_num_cheque' en la tabla 'RRHH_NominaPrestaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.PartidaPresupuestalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.Class1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_observacion' en la tabla 'RRHH_NominaPrestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.Class1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Order() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.IntegracionIMSSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cuadre_arriba' en la tabla 'RRHH_NominaPrestaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.IntegracionIMSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Level() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.EstadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_porcent_dotacion' en la tabla 'RRHH_NominaPrestaciones' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.SAT_HorasExtras_DiasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_incapa_norecup' en la tabla 'RRHH_NominaPrestaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.SAT_HorasExtras_DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Group() As String
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.SAT_HorasExtras_TipoHorasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_cta_credito' en la tabla 'RRHH_NominaPrestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.SAT_HorasExtras_TipoHorasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Version() As Integer
            Get
                Try 
                    Return CType(Me(Me._prestacionesTable.SAT_HorasExtras_HorasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rle_id_empresa' en la tabla 'RRHH_NominaPrestaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._prestacionesTable.SAT_HorasExtras_HorasColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
