Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RRHH_IncidenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of IncidentRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HumanResourcesDataSet = New HumanResourcesDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RRHH_IncidenciasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ApplicantRow
        Inherits Global.System.Data.DataRow
        
        Private tableRRHH_AspirantesEmpleo As RRHH_AspirantesEmpleoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRRHH_AspirantesEmpleo = CType(Me.Table,RRHH_AspirantesEmpleoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantNumber1() As Integer
            Get
                Return CType(Me(Me.tableRRHH_AspirantesEmpleo.IDAspiranteColumn),Integer)
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.IDAspiranteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApellidoPaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApellidoPaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApellidoMaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText3`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApellidoMaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText4`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText5`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText6`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CodigoPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText7`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CodigoPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText8`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.IMSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText9`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.IMSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.FechaNacimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText10`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.FechaNacimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText11`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText12`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.SexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText13`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.SexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.LugarNacimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText14`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.LugarNacimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.NacionalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText15`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.NacionalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText16() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ViveConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText16`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ViveConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText17() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EstadoCivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText17`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EstadoCivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText18() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.LicenciaManejoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText18`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.LicenciaManejoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.PadeceEnfermedadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.PadeceEnfermedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantMeasure1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.EstaturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantMeasure1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.EstaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantMeasure2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.PesoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantMeasure2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText19() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.PasatiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText19`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.PasatiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText20() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.MetaVidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText20`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.MetaVidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantNumber2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.IDVacanteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantNumber2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.IDVacanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText21() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.TelefonoFijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText21`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.TelefonoFijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText22() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.TelefonoCelularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText22`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.TelefonoCelularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText23() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Daso_EstadoSaludColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText23`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Daso_EstadoSaludColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText24() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Daso_DeporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText24`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Daso_DeporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText25() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Daso_ClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText25`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Daso_ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText26() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Daso_PasatiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText26`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Daso_PasatiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText27() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Daso_MetavidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText27`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Daso_MetavidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText28() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText28`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_ViveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_ViveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText29() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText29`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText30() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText30`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Padre_DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText31() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText31`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_ViveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag3`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_ViveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText32() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_OcupacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText32`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_OcupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText33() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText33`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Madre_DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText34() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText34`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.Fam_Conyuge_NombreColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
