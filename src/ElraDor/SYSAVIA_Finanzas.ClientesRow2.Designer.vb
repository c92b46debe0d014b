Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class SYSAVIA_Finanzas
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ClientesRow2
        Inherits Global.System.Data.DataRow
        
        Private _clientesTable As ClientesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueOne() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnct en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwo() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctNumero en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueThree() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctGrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctGrupo en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueFour() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctTipo en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountOne() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctActivoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctActivo en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateOne() As Date
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctFechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctFecha en la tabla Clientes no es Date.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountTwo() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctSaldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctSaldo en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctSaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueFive() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctMoneda en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctMonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountThree() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctPlazoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctPlazo en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctPlazoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueSix() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctDunsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctDuns en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctDunsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFour() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctMargenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctMargen en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctMargenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueSeven() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.sucdNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna sucdNombre en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.sucdNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueEight() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctMovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctMovil en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctMovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueNine() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctTelefono en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctTelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctEmail en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueEleven() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctWeb en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwelve() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctDomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctDomicilio en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctDomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueThirteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctFactura en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueFourteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctTipoVentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctTipoVenta en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctTipoVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueFifteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctNacionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctNacional en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctNacionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueSixteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctCiudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctCiudad en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctCiudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueSeventeen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctProvincia en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueEighteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctPais en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueNineteen() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.sucdDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna sucdDireccion en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.sucdDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwenty() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctLibradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctLibrador en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctLibradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFive() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctSaldoAnteriorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctSaldoAnterior en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctSaldoAnteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSix() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctSaldoActualColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctSaldoActual en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctSaldoActualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSeven() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctLcrActualColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctLcrActual en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctLcrActualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountEight() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctCreditoActualColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctCreditoActual en la tabla Clientes no es Double.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctCreditoActualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateTwo() As Date
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctVtoLibranzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctVtoLibranza en la tabla Clientes no es Date.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctVtoLibranzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateThree() As Date
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctVtoSeguroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctVtoSeguro en la tabla Clientes no es Date.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctVtoSeguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFour() As Date
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctVtoLcrColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctVtoLcr en la tabla Clientes no es Date.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctVtoLcrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagOne() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctViajanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctViajante en la tabla Clientes no es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctViajanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagTwo() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctCtaCteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctCtaCte en la tabla Clientes no es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctCtaCteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagThree() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctInhibidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctInhibido en la tabla Clientes no es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctInhibidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFour() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctSujetoRetGanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctSujetoRetGan en la tabla Clientes no es Boolean.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctSujetoRetGanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctSujetoPercepGanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctSujetoPercepGan en la tabla Clientes no es Boolean." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctSujetoPercepGanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyOne() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctIngBrutosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctIngBrutos en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctIngBrutosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyTwo() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctAcReteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctAcRete en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctAcReteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyThree() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctAsentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctAsent en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctAsentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyFour() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctCodigoHeredadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctCodigoHeredado en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctCodigoHeredadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyFive() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctProveedorAsociadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctProveedorAsociado en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctProveedorAsociadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentySix() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctCodigoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctCodigoCliente en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctCodigoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentySeven() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctViajanteZonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctViajanteZona en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctViajanteZonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyEight() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctViajanteSegmentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctViajanteSegmento en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctViajanteSegmentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueTwentyNine() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctLcrBalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctLcrBalance en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctLcrBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueThirty() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctImputacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctImputacion en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctImputacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextValueThirtyOne() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.cnctUsaPrinterFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna cnctUsaPrinterFiscal en la tabla Clientes no es String.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.cnctUsaPrinterFiscalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
