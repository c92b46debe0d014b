Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RelacionesRow
        Inherits Global.System.Data.DataRow
        
        Private fakk As RelacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFieldOne() As Date
            Get
                Try 
                    Return CType(Me(Me.fakk.ArrivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Arrivo' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ArrivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFieldTwo() As Date
            Get
                Try 
                    Return CType(Me(Me.fakk.PartenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Partenza' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.PartenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldOne() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Min' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldTwo() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Max' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFieldThree() As Date
            Get
                Try 
                    Return CType(Me(Me.fakk.VentaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Venta' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.VentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldOne() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.ReferenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referente' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ReferenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntFieldOne() As Integer
            Get
                Try 
                    Return CType(Me(Me.fakk.EmbalajeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Embalaje' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.EmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldThree() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.QuantitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Quantità' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.QuantitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwo() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.ArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Articolo' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldThree() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Notes' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFieldOne() As Boolean
            Get
                Try 
                    Return CType(Me(Me.fakk.NoPriceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoPrice' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldFour() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.AddFromNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AddFromName' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddFromNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldFive() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.AddFromIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AddFromID' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddFromIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldSix() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.AddFromType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valore della colonna 'AddFromType1' sulla tabella 'Relationships' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddFromType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldSeven() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.AddFromType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valore della colonna 'AddFromType2' sulla tabella 'Relationships' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddFromType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFieldFour() As Date
            Get
                Try 
                    Return CType(Me(Me.fakk.AddFromDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AddFromData' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddFromDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldEight() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.NoteInCaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoteInCarico' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NoteInCaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldNine() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.NoteInFatturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoteInFattura' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NoteInFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.NoteInSchedaResiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valore della colonna 'NoteInSchedaResi' sulla tabella 'Relationships' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NoteInSchedaResiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldEleven() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.NoteInPrestitiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoteInPrestiti' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.NoteInPrestitiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntFieldTwo() As Integer
            Get
                Try 
                    Return CType(Me(Me.fakk.ContoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conto' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwelve() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.ContoEstesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContoEsteso' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ContoEstesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldThirteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.SubContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubConto', nella tabella 'Relationships', è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.SubContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldFourteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.SubContoEstesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubContoEsteso' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.SubContoEstesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldFifteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.SottoSubContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SottoSubConto' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.SottoSubContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldSixteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.SottoSubContoEstesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SottoSubContoEsteso' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.SottoSubContoEstesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntFieldThree() As Integer
            Get
                Try 
                    Return CType(Me(Me.fakk.qtaLibereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'qta_Libere' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.qtaLibereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldSeventeen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.CodificaConsegneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valore della colonna 'CodificaConsegne' sulla tabella 'Relationships' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.CodificaConsegneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldEighteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Address' en la tabla 'Relaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldNineteen() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwenty() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentyOne() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.PIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIVA' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.PIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentyTwo() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.codiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceFiscale' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.codiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentyThree() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentyFour() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.CellulareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cellulare' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.CellulareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldFour() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.FattoreADWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FattoreADW' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.FattoreADWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldFive() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.sgrar_qta_optariffaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgrar_qta_optariffa' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.sgrar_qta_optariffaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldSix() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.sgrar_giorni_prenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgrar_giorni_pren' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.sgrar_giorni_prenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFieldTwo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.fakk.sgrar_ultimaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgrar_ultima' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.sgrar_ultimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFieldThree() As Boolean
            Get
                Try 
                    Return CType(Me(Me.fakk.sgrar_soloFelxyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgrar_soloFelxy' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.sgrar_soloFelxyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagFieldFour() As Boolean
            Get
                Try 
                    Return CType(Me(Me.fakk.sgrar_no_deposito_bagagliaiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgrar_no_deposito_bagagliai' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.sgrar_no_deposito_bagagliaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldSeven() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.penaliti_attivaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penaliti_attiva' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.penaliti_attivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldEight() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.penaliti_cambiatrice_attivaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penaliti_cambiatrice_attiva' in table 'Relaciones' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.penaliti_cambiatrice_attivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldNine() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.QtaMinima_suppColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtaMinima_supp' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.QtaMinima_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleFieldTen() As Double
            Get
                Try 
                    Return CType(Me(Me.fakk.penaliti_reintegroColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penaliti_reintegro' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.penaliti_reintegroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentyFive() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destino' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.DestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFieldTwentySix() As String
            Get
                Try 
                    Return CType(Me(Me.fakk.IDOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDOrigine' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.IDOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFieldFive() As Date
            Get
                Try 
                    Return CType(Me(Me.fakk.pagaDataEffettivaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagaDataEffettiva' in table 'Relaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.fakk.pagaDataEffettivaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
