Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ApplicantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EsRetroactivoParaCedulaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EsRetroactivoParaCedula' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EsRetroactivoParaCedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Cargo_AspiranteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cargo_Aspirante' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Cargo_AspiranteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Expectativa_SalarialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Expectativa_Salarial' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Expectativa_SalarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referido_PorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referido_Por' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referido_PorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsHired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EsPersonaPcdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EsPersonaPcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EsPersonaPcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Motivo_PcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Motivo_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Motivo_PcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Categoria_PcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Categoria_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Categoria_PcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Carnet_PcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Carnet_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Carnet_PcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsInterviewed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Vigencia_PcdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vigencia_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Vigencia_PcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.TieneBeneficios_Ley_1780Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneBeneficios_Ley_1780' en la tabla 'RRHH_AspirantesEmpl"& _ 
                            "eo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.TieneBeneficios_Ley_1780Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Primer_Nivel_Beneficiario_BENE_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Primer_Nivel_Beneficiario_BENE_A' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Primer_Nivel_Beneficiario_BENE_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Primer_Nivel_Beneficiario_BENE_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Primer_Nivel_Beneficiario_BENE_B' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Primer_Nivel_Beneficiario_BENE_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Segundo_Nivel_Beneficiario_BENE_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Segundo_Nivel_Beneficiario_BENE_C' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Segundo_Nivel_Beneficiario_BENE_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AppliedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fecha_Ult_Actlzcn_DatosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Ult_Actlzcn_Datos' en la tabla 'RRHH_AspirantesEmpleo"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fecha_Ult_Actlzcn_DatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InterviewOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fecha_Ult_Revision_Visita_DomColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Ult_Revision_Visita_Dom' en la tabla 'RRHH_Aspirante"& _ 
                            "sEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fecha_Ult_Revision_Visita_DomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_Conduccion_LCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_Conduccion_LC' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_Conduccion_LCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Province() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Categoria_LCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Categoria_LC' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Categoria_LCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Restricciones_LCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Restricciones_LC' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Restricciones_LCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReviewedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Vigencia_LCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vigencia_LC' en la tabla 'RRHH_AspirantesEmpleo' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Vigencia_LCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_TipoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Tipo' en la tabla 'RRHH_AspirantesEmpleo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_NivelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Nivel' en la tabla 'RRHH_AspirantesEmpleo' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_NivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_CategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Categoria' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Education() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_ConsecutivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Consecutivo' en la tabla 'RRHH_AspirantesEmple"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_ConsecutivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_VencmtnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Vencmtn' en la tabla 'RRHH_AspirantesEmpleo' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_VencmtnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiredOn() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_VigenciaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Vigencia' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Licencia_SST_VigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Experience() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_PENSIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_PENSIONES' en la tabla 'RRHH_AspirantesEmp"& _ 
                            "leo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_PENSIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Skills() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_SEGURIDAD_SOCIAL_SALUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_SEGURIDAD_SOCIAL_SALUD' en la tabla 'RRHH_A"& _ 
                            "spirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_SEGURIDAD_SOCIAL_SALUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Languages() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_RIESGOS_LABORALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_RIESGOS_LABORALES' en la tabla 'RRHH_Aspira"& _ 
                            "ntesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.SISTEMA_GENERAL_RIESGOS_LABORALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContractEndOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Eval_Medica_OcupacionalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Eval_Medica_Ocupacional' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Eval_Medica_OcupacionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReturnedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Nivel_EstudiosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nivel_Estudios' en la tabla 'RRHH_AspirantesEmpleo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Nivel_EstudiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosVehiculosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosVehiculos' en la tabla 'RRHH_AspirantesEmplea"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosVehiculosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosElectricosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosElectricos' en la tabla 'RRHH_AspirantesEmplea"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosElectricosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosSistemasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosSistemas' en la tabla 'RRHH_AspirantesEmplead"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosSistemasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosHerramientasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosHerramientas' en la tabla 'RRHH_AspirantesEmp"& _ 
                            "leo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ConocimientosHerramientasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.NombresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombres' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.NombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApellidosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Apellidos' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApellidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.BarrioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Barrio' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.BarrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Recruiter() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Channel() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Telefono_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono_Fijo' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Telefono_FijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Priority() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Telefono_CelularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono_Celular' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Telefono_CelularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Email' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Shift() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fecha_NacimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Nacimiento' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fecha_NacimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fecha_AspiracionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Aspiracion' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fecha_AspiracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Documento_identidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Documento_identidad' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Documento_identidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ID_ExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_Expedicion' en la tabla 'RRHH_AspirantesEmpleo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ID_ExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.GeneroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Genero' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.GeneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Score() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Estado_CivilColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado_Civil' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Estado_CivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EstratificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estratificacion' en la tabla 'RRHH_AspirantesEmpleo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EstratificacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
