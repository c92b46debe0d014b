Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ApplicantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodPersonalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE52D), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Experience2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodPcEntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE5E9), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodPcEntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Salary() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Nro_PostulanteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE6AB), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Nro_PostulanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Available() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagAptoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE76F), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagAptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodDptoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE82F), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodDptoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Relocatable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagCitadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE8E9), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagCitadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.NombresCompletosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CE98F), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.NombresCompletosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagPreseleccionadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEA49), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagPreseleccionadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApePaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEAEF), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApePaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Employed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagSeleccionadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEBA9), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagSeleccionadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApeMaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEC67), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApeMaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Graduated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagCanceladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CED2B), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagCanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DesdeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEDE9), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Aca_Otro_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagProgramadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEEBD), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagProgramadoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.AreasTrabajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CEF67), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.AreasTrabajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Licensed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FlagEntrevistadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF01B), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FlagEntrevistadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodFuentePostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF0C5), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodFuentePostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Province2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ComentariosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF185), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ComentariosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodCargoPPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF231), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodCargoPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostalCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ObsCitadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF2D9), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ObsCitadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ObsSeleccionadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF38D), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ObsSeleccionadoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Education2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagCanceladoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF447), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagCanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Degree() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagPreseleccionadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF4F5), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagPreseleccionadoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property University() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagAptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF59F), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ObsFlagAptoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Specialty() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodPersonalAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF655), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodPersonalAutColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Language() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApePaternoAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF711), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApePaternoAutColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Skill() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApeMaternoAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF7C1), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApeMaternoAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Certification() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.NombresAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF86B), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.NombresAutColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodCargoAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF921), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodCargoAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Cargo_AutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CF9DD), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Cargo_AutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Cargo_PPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFA8D), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Cargo_PPColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Source2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Fuente_PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFB4B), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Fuente_PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Channel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Area_TrabajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFC09), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Area_TrabajaColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recruiter2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Nro_RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFCBB), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Nro_RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_DptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFD6B), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_DptoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFE1D), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Estado_CivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFED7), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Estado_CivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sector() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Pc_EntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4CFF95), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Pc_EntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FechaRegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D0059), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FechaRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comments2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D00FD), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attachment() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_Nivel_AcademicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D01AB), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_Nivel_AcademicoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portfolio() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Desc_ConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D0259), e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Desc_ConocimientoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class JobVacancyRow
        Inherits Global.System.Data.DataRow
        
        Private _vacanciesTable As RRHH_VacantesDataTable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._vacanciesTable = CType(Me.Table,RRHH_VacantesDataTable)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Openings() As Integer
            Get
                Return CType(Me(Me._vacanciesTable.Nro_VacanteColumn),Integer)
            End Get
            Set
                Me(Me._vacanciesTable.Nro_VacanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Quota() As Integer
            Get
                Try 
                    Return CType(Me(Me._vacanciesTable.CodCargoPPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D02FB), e)
                End Try
            End Get
            Set
                Me(Me._vacanciesTable.CodCargoPPColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me._vacanciesTable.Desc_Cargo_PPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D038D), e)
                End Try
            End Get
            Set
                Me(Me._vacanciesTable.Desc_Cargo_PPColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenDate() As Date
            Get
                Try 
                    Return CType(Me(Me._vacanciesTable.FechaIniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D0425), e)
                End Try
            End Get
            Set
                Me(Me._vacanciesTable.FechaIniColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CloseDate() As Date
            Get
                Try 
                    Return CType(Me(Me._vacanciesTable.FechaFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D04B1), e)
                End Try
            End Get
            Set
                Me(Me._vacanciesTable.FechaFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._vacanciesTable.Desc_VacanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(&H4D053D), e)
                End Try
            End Get
            Set
                Me(Me._vacanciesTable.Desc_VacanteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
