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
                Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantNumber1Column),Integer)
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantNumber1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText3`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText4`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText5`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText6`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText7`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText8`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText9`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText10`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText11`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText12`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText13`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText14`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText15`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText16() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText16`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText17() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText17`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText18() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText18`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantMeasure1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantMeasure1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantMeasure1`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantMeasure1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantMeasure2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantMeasure2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantMeasure2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantMeasure2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText19() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText19`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText20() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText20`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantNumber2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantNumber2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantNumber2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantNumber2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText21() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText21`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText22() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText22`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText23() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText23`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText24() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText24`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText25() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText25`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText26() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText26`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText27() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText27`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText28() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText28`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag2`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText29() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText29`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText30() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText30`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText31() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText31`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantFlag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantFlag3`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantFlag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText32() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText32`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText33() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText33`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicantText34() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error obteniendo el valor en la columna `ApplicantText34`, debido al valor Nulo.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_AspirantesEmpleo.ApplicantText34Column) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
