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
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_ViveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EsRetroactivoParaCedula' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_ViveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cargo_Aspirante' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Expectativa_Salarial' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referido_Por' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsHired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_ViveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EsPersonaPcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_ViveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Motivo_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Categoria_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo1_DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Carnet_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsInterviewed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_ViveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vigencia_Pcd' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_ViveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneBeneficios_Ley_1780' en la tabla 'RRHH_AspirantesEmpl"& _ 
                            "eo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Primer_Nivel_Beneficiario_BENE_A' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Hijo2_DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_EscuelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Primer_Nivel_Beneficiario_BENE_B' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_EscuelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Segundo_Nivel_Beneficiario_BENE_C' en la tabla 'RRHH_Aspiran"& _ 
                            "tesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AppliedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DesdeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Ult_Actlzcn_Datos' en la tabla 'RRHH_AspirantesEmpleo"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InterviewOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Ult_Revision_Visita_Dom' en la tabla 'RRHH_Aspirante"& _ 
                            "sEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_Conduccion_LC' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Primaria_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Province() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_EscuelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Categoria_LC' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_EscuelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Restricciones_LC' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReviewedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DesdeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vigencia_LC' en la tabla 'RRHH_AspirantesEmpleo' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Tipo' en la tabla 'RRHH_AspirantesEmpleo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Nivel' en la tabla 'RRHH_AspirantesEmpleo' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Secundaria_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_EscuelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Categoria' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_EscuelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Education() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Consecutivo' en la tabla 'RRHH_AspirantesEmple"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DesdeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Vencmtn' en la tabla 'RRHH_AspirantesEmpleo' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiredOn() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Licencia_SST_Vigencia' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Experience() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_PENSIONES' en la tabla 'RRHH_AspirantesEmp"& _ 
                            "leo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Preparatoria_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Skills() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_EscuelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_SEGURIDAD_SOCIAL_SALUD' en la tabla 'RRHH_A"& _ 
                            "spirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_EscuelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Languages() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SISTEMA_GENERAL_RIESGOS_LABORALES' en la tabla 'RRHH_Aspira"& _ 
                            "ntesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContractEndOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DesdeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Eval_Medica_Ocupacional' en la tabla 'RRHH_AspirantesEmplee"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReturnedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nivel_Estudios' en la tabla 'RRHH_AspirantesEmpleo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosVehiculos' en la tabla 'RRHH_AspirantesEmplea"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_TituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosElectricos' en la tabla 'RRHH_AspirantesEmplea"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_TituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_EscuelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosSistemas' en la tabla 'RRHH_AspirantesEmplead"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_EscuelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientosHerramientas' en la tabla 'RRHH_AspirantesEmp"& _ 
                            "leo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DesdeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombres' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Apellidos' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Barrio' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Recruiter() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_OtrosEstudiosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_OtrosEstudiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Channel() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Cono_IdiomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono_Fijo' en la tabla 'RRHH_AspirantesEmpleo' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Cono_IdiomaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Priority() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Cono_FuncionesOficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono_Celular' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Cono_FuncionesOficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Cono_PaquetesComputoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Email' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Cono_PaquetesComputoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Shift() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Nacimiento' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Aspiracion' en la tabla 'RRHH_AspirantesEmpleo' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_EmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Documento_identidad' en la tabla 'RRHH_AspirantesEmpleo' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_Expedicion' en la tabla 'RRHH_AspirantesEmpleo' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_PuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Genero' en la tabla 'RRHH_AspirantesEmpleo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_PuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Score() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_SueldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado_Civil' en la tabla 'RRHH_AspirantesEmpleo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_SueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_MotivoSeparacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estratificacion' en la tabla 'RRHH_AspirantesEmpleo' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_MotivoSeparacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
