Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosRow2
        Inherits Global.System.Data.DataRow
        
        Private _documentosTable As DocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue1() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeySubClienteCxC' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue1() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyProveedor' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue1() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iRemNumero' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue2() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iTipoGasto' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue3() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyGasto' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue1() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DoubleValue1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cIdAbreviada' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DoubleValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue2() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DoubleValue2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgMontoServ' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DoubleValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue2() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgMontoDB' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue3() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaEmision' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue4() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaContable' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue4() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaRec' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue5() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cCliente' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue2() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cTituloGasto' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue6() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cRfc' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue7() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cNomProveedor' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue8() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cCiudad' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue9() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cTipoDocSAT' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue10() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyDocum' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue11() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgMontoMOServ' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue12() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgMontoMODB' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue3() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyMovimiento' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue3() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DoubleValue3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaProg' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DoubleValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue4() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DoubleValue4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iPeriodo' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DoubleValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue5() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgTipoCambio' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue6() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyAlmacen' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagValue1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._documentosTable.FlagValue1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaCancelacion' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.FlagValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue13() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iStatusRec' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue14() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cNomtruc' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue15() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cNomOper' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue7() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cRfcProv' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue4() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cCliOrProv' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue8() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cRfcClieOrProv' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue5() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cReferencias' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue9() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cReferencias2' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue16() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cFacRemCot' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue17() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cTipO' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue18() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iNumero' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue6() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cConc' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue19() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cCO' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue20() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cArea' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue7() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.IntValue7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cAreaHijo' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.IntValue7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue21() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iUUID' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue22() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeyCteProv' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue23() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgMontoNoObjetoRet' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue24() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgIepsNA' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue25() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mgISRRet' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValue26() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.TextValue26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtFechaPago' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.TextValue26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue10() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DateValue10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iKeySubPaq' en la tabla 'DistribucionGastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DateValue10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
