Namespace ElraDor
Partial Friend NotInheritable Class SYSAVIA_CONTABILIDAD
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CUENTAS2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CAgrupador1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAgrupador1', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CAgrupador1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount2() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CAgrupador2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAgrupador2', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CAgrupador2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount3() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CAgrupador3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAgrupador3', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CAgrupador3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount4() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CAgrupador4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAgrupador4', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CAgrupador4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount5() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Cfactor_presupColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cfactor_presup', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Cfactor_presupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CMonedasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CMonedas', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CMonedasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CCliente', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CDepartamento', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CDepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CAfectableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAfectable', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CAfectableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text3() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CTipoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTipoCuenta', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CTipoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text4() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CTipoAuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTipoAuxiliar', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CTipoAuxiliarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text5() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CRequierePSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CRequierePST', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CRequierePSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text6() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CflujoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cflujo', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CflujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text7() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Cflujo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cflujo2', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Cflujo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text8() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.CTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTipo', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.CTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text9() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Caagrupador2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caagrupador2', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Caagrupador2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text10() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Caagrupador1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caagrupador1', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Caagrupador1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text11() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Caagrupador4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caagrupador4', tabla 'CUENTAS2', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Caagrupador4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentRow() As Cuentas1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CUENTAS2_Catalogos1")),Cuentas1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CUENTAS2_Catalogos1"))
            End Set
        End Property
    End Class
    
    Public NotInheritable Class InfoAdicionalChequesRow
        Inherits Global.System.Data.DataRow
        
        Private _infoAdicionalChequesTable As InfoAdicional_ChequesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._infoAdicionalChequesTable = CType(Me.Table,InfoAdicional_ChequesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number() As Integer
            Get
                Return CType(Me(Me._infoAdicionalChequesTable.FolioColumn),Integer)
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number2() As Integer
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.IdCuentaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdCuenta', tabla 'InfoAdicional_Cheques', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.IdCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.BeneficiarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Beneficiario', tabla 'InfoAdicional_Cheques', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.BeneficiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Firma', tabla 'InfoAdicional_Cheques', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.ReimpresoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Reimpreso', tabla 'InfoAdicional_Cheques', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.ReimpresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property [Date]() As Date
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.Fecha_ReimpresionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Reimpresion', tabla 'InfoAdicional_Cheques', es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.Fecha_ReimpresionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number3() As Integer
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.IdMovimientoBancoChequesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdMovimientoBancoCheques', tabla 'InfoAdicional_Cheques'"& _ 
                            ", es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.IdMovimientoBancoChequesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text3() As String
            Get
                Try 
                    Return CType(Me(Me._infoAdicionalChequesTable.ImporteChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCheque', tabla 'InfoAdicional_Cheques', es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._infoAdicionalChequesTable.ImporteChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentCatalog() As ChequeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InfoAdicional_Cheques_Movimientos")),ChequeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InfoAdicional_Cheques_Movimientos"))
            End Set
        End Property
    End Class
    
    Public NotInheritable Class CamposPersonalizadosRow2
        Inherits Global.System.Data.DataRow
        
        Private _camposPersonalizadosTable As CamposPersonalizadosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._camposPersonalizadosTable = CType(Me.Table,CamposPersonalizadosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text() As String
            Get
                Return CType(Me(Me._camposPersonalizadosTable.FolioColumn),String)
            End Get
            Set
                Me(Me._camposPersonalizadosTable.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CveModuloCamposPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CveModuloCamposPers', tabla 'CamposPersonalizados', es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CveModuloCamposPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number() As Integer
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.OrdenCampoPersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OrdenCampoPers', tabla 'CamposPersonalizados', es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.OrdenCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text3() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CtipoCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CtipoCampoPers', tabla 'CamposPersonalizados', es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CtipoCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text4() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CvalorDefCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CvalorDefCampoPers', tabla 'CamposPersonalizados', es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CvalorDefCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.MostrarEnInterfazCampoPersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MostrarEnInterfazCampoPers', tabla 'CamposPersonalizados',"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.MostrarEnInterfazCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text5() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.EtiquetaNombreCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EtiquetaNombreCampoPers', tabla 'CamposPersonalizados', e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.EtiquetaNombreCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text6() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CmascaraCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CmascaraCampoPers', tabla 'CamposPersonalizados', es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CmascaraCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number2() As Integer
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CgrupoCampoPersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CgrupoCampoPers', tabla 'CamposPersonalizados', es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CgrupoCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text7() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.EtiquetaDefaultCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EtiquetaDefaultCampoPers', tabla 'CamposPersonalizados', "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.EtiquetaDefaultCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number3() As Integer
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CgrupoAuxiliarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CgrupoAuxiliar', tabla 'CamposPersonalizados', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CgrupoAuxiliarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text8() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CvalorEsperadoCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CvalorEsperadoCampoPers', tabla 'CamposPersonalizados', e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CvalorEsperadoCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text9() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CExpresionCalculoCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CExpresionCalculoCampoPers', tabla 'CamposPersonalizados',"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CExpresionCalculoCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text10() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CMensajeErrorValidacionCampoPersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CMensajeErrorValidacionCampoPers', tabla 'CamposPersonali"& _ 
                            "zados', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CMensajeErrorValidacionCampoPersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text11() As String
            Get
                Try 
                    Return CType(Me(Me._camposPersonalizadosTable.CseccionMenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CseccionMenu', tabla 'CamposPersonalizados', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._camposPersonalizadosTable.CseccionMenuColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public NotInheritable Class Catalogos1Row2
        Inherits Global.System.Data.DataRow
        
        Private _catalogos1Table As Catalogos1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._catalogos1Table = CType(Me.Table,Catalogos1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text() As String
            Get
                Return CType(Me(Me._catalogos1Table.CTipoColumn),String)
            End Get
            Set
                Me(Me._catalogos1Table.CTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number() As Integer
            Get
                Return CType(Me(Me._catalogos1Table.ConsecutivoColumn),Integer)
            End Get
            Set
                Me(Me._catalogos1Table.ConsecutivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me._catalogos1Table.CDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CDescripcion', tabla 'Catalogos1', es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._catalogos1Table.CDescripcionColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
