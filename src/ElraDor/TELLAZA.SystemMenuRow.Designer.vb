Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet

    Partial Public NotInheritable Class SystemMenuRow
        Inherits Global.System.Data.DataRow

        Private _systemMenuTable As _SystemMenuDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuNumber1() As Integer
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuNumber1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnl‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuNumber1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag1() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnm‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag2() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnn‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag3() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlno‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag4() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnp‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag5() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnq‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuNumber2() As Integer
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuNumber2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnr‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuNumber2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText1() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlns‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText2() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnt‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuNumber3() As Integer
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuNumber3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnu‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuNumber3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText3() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnv‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText4() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnw‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText5() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnx‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText6() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlny‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText7() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlnz‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText8() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloa‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuBinary1() As Byte()
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuBinary1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlob‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuBinary1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuDecimal1() As Double
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuDecimal1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloc‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuDecimal1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuBinary2() As Byte()
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuBinary2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlod‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuBinary2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuDecimal2() As Double
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuDecimal2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloe‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuDecimal2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText9() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlof‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText10() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlog‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText11() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloh‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText12() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloi‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuDate1() As Date
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloj‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuDate1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText13() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlok‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText14() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlol‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText15() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlom‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText16() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlon‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText17() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloo‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuNumber4() As Integer
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuNumber4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlop‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuNumber4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag6() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloq‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag7() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlor‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag8() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlos‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuFlag9() As Boolean
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuFlag9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlot‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuFlag9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText18() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlou‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MenuText19() As String
            Get
                Try
                    Return CType(Me(Me._systemMenuTable.MenuText19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlov‘ en la tabla '‘SystemMenu‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._systemMenuTable.MenuText19Column) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ClientesRow2
        Inherits Global.System.Data.DataRow

        Private _clientesTable As ClientesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._clientesTable = CType(Me.Table,ClientesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientNumber1() As Integer
            Get
                Return CType(Me(Me._clientesTable.ClientNumber1Column),Integer)
            End Get
            Set
                Me(Me._clientesTable.ClientNumber1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText1() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlox‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText2() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloy‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText3() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nloz‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText4() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpa‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText5() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpb‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText6() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpc‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText7() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpd‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText8() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpe‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClientText9() As String
            Get
                Try
                    Return CType(Me(Me._clientesTable.ClientText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nlpf‘ en la tabla '‘Clientes‘' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ClientText9Column) = value
            End Set
        End Property

    End Class

End Class
End Namespace
