Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ApplicantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField01() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_JefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Nombre_Apellido, de la tabla RRHH_AspirantesE"& _ 
                            "mpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_JefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField02() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_PuestoJefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Documento, de la tabla RRHH_AspirantesEmp"& _ 
                            "leo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior1_PuestoJefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField03() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Cargo_Al_Que_Aspira, de la tabla RRHH_Aspira"& _ 
                            "ntesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField04() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Correo_Electronico, de la tabla RRHH_Aspiran"& _ 
                            "tesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_EmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField05() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Celular, de la tabla RRHH_AspirantesEmple"& _ 
                            "o, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField06() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Residencia, de la tabla RRHH_AspirantesEmple"& _ 
                            "o, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField07() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_PuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Aspiracion_Pretension, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_PuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberField08() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_SueldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Ingreso_Real_Actual, de la tabla RRHH_Aspiran"& _ 
                            "tesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_SueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField09() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_MotivoSeparacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Fecha_Aproximada_Ingreso, de la tabla RRHH_"& _ 
                            "AspirantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_MotivoSeparacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_JefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Medio_Por_El_Que_Se_Entero_De_Vacante, de l"& _ 
                            "a tabla RRHH_AspirantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_JefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_PuestoJefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Redes_Sociales_Activo, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior2_PuestoJefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Jefe_Del_Aspirante_De_La_Empresa, de la tabl"& _ 
                            "a RRHH_AspirantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Identificaciones, de la tabla RRHH_Aspirant"& _ 
                            "esEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_EmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Direccion_Aspirante, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Fecha_De_Nacimiento, de la tabla RRHH_Aspira"& _ 
                            "ntesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField16() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_PuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Capacitacion, de la tabla RRHH_AspirantesEmp"& _ 
                            "leo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_PuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberField17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_SueldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Cursos, de la tabla RRHH_AspirantesEmpleo,"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_SueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField18() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_MotivoSeparacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Idiomas, de la tabla RRHH_AspirantesEmpleo,"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_MotivoSeparacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField19() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_JefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Sueldos, de la tabla RRHH_AspirantesEmpleo,"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_JefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField20() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_PuestoJefeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Referencias_Laborales, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmpleoAnterior3_PuestoJefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField21() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Referencias_Personales, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField22() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_HastaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Nivel_Estudios, de la tabla RRHH_Aspirante"& _ 
                            "sEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Carrera_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField23() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Motivo, de la tabla RRHH_AspirantesEmpleo, "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField24() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Medio_Por_El_Que_Capto_La_Vacante, de la t"& _ 
                            "abla RRHH_AspirantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField25() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Aprueba, de la tabla RRHH_AspirantesEmple"& _ 
                            "o, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField26() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Observaciones, de la tabla RRHH_Aspirantes"& _ 
                            "Empleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia1_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField27() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Estado_Proceso, de la tabla RRHH_Aspirantes"& _ 
                            "Empleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField28() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Anuladas, de la tabla RRHH_AspirantesEmple"& _ 
                            "o, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField29() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Agregado_POR, de la tabla RRHH_AspirantesEmp"& _ 
                            "leo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField30() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Actualizado_POR, de la tabla RRHH_Aspirantes"& _ 
                            "Empleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField31() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Tipo_Contrato, de la tabla RRHH_AspirantesEm"& _ 
                            "pleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia2_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField32() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Numero_Empleados, de la tabla RRHH_Aspirante"& _ 
                            "sEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField33() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Descuentos_Por_Turno, de la tabla RRHH_Aspir"& _ 
                            "antesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField34() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Prestaciones_Sociales, de la tabla RRHH_Asp"& _ 
                            "irantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField35() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Bonos, de la tabla RRHH_AspirantesEmpleo, e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField36() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Alimentacion, de la tabla RRHH_AspirantesEmp"& _ 
                            "leo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Referencia3_TiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField37() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Caracteristicas_VacanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Caracteristicas_Vacante, de la tabla RRHH_A"& _ 
                            "spirantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Caracteristicas_VacanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField38() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.UbicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Ubicacion, de la tabla RRHH_AspirantesEmpl"& _ 
                            "eo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.UbicacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField39() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Descripcion, de la tabla RRHH_AspirantesEmpl"& _ 
                            "eo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField40() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Experiencia_LaboralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Experiencia_Laboral, de la tabla RRHH_Aspir"& _ 
                            "antesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Experiencia_LaboralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Lugar_EntrevistaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Lugar_Entrevista, de la tabla RRHH_Aspiran"& _ 
                            "tesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Lugar_EntrevistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberField42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Resultado_EntrevistaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Resultado_Entrevista, de la tabla RRHH_Aspi"& _ 
                            "rantesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Resultado_EntrevistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField43() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Personas_AfectadasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Personas_Afectadas, de la tabla RRHH_Aspiran"& _ 
                            "tesEmpleo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Personas_AfectadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.AntecedentesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Antecedentes, de la tabla RRHH_AspirantesEmp"& _ 
                            "leo, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.AntecedentesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField45() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.TrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Tr, de la tabla RRHH_AspirantesEmpleo, es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.TrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberField46() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ArlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Arl, de la tabla RRHH_AspirantesEmpleo, es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ArlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField47() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CcfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Ccf, de la tabla RRHH_AspirantesEmpleo, es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CcfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField48() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.PensionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de LinqToDataSet para el elemento Pensiones, de la tabla RRHH_AspirantesEmple"& _ 
                            "o, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.PensionesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
