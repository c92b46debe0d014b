Namespace Singletons
''' <summary>
''' The screen helpers that the product screens call by their bare names. No translation table,
''' permission table, skin or icon is part of the program's files, so texts stay in the program's
''' own language, every user may write and the forms keep their default look.
''' </summary>
Module FormHelpers
    Public Const XTRAFORM As String = "XTRAFORM"
    Public Const CBARRA As String = "CBARRA"

    ''' <summary>
    ''' The user the program runs for: it has no sign-in of its own.
    ''' </summary>
    Public ReadOnly Property Usuario As String
        Get
            Return Environment.UserName
        End Get
    End Property

    ''' <summary>
    ''' The date a new record takes, read at each call.
    ''' </summary>
    Public ReadOnly Property chkFecha As Date
        Get
            Return Now
        End Get
    End Property

    Public Sub WriteEnableTextBox(ByVal Control As Control, Optional ByVal Texto As String = "")
        Control.Text = Texto
    End Sub

    Public Sub TranslateC(ByVal Forma As Form, ByVal Texto As String, ByVal Control As Control)
        Control.Text = New Localizer(Forma).Translate(Texto, Texto)
    End Sub

    Public Sub TranslateBarManager(ByVal Forma As Form, ByVal Clave As String)
    End Sub

    Public Sub Default_Icon(ByVal Forma As Form)
    End Sub

    Public Function ObtenerIconoNegro() As Icon
        Return Nothing
    End Function

    Public Sub Theme_MonteberRojo(ByVal Forma As Form)
    End Sub

    Public Sub AsignarPermisos(ByVal Forma As Form, ByVal SoloLectura As Boolean)
    End Sub

    Public Function PuedeEscribir(ByVal Forma As Form) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads the named tables of the program's database into a DataSet of their own; a load worker
    ''' runs it off the UI thread and merges the result into the form's DataSet.
    ''' </summary>
    Public Function LeerTablas(ByVal ParamArray Tablas() As String) As DataSet
        Dim Datos As New DataSet()
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            For Each Tabla In Tablas
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        Return Datos
    End Function

    ''' <summary>
    ''' Reads the tables a screen shows again; a missing server shows its error in the caption.
    ''' </summary>
    Public Sub CargarTablas(ByVal Forma As Form, ByVal ParamArray Tablas() As DataTable)
        Try
            Dim Datos = LeerTablas(Tablas.Select(Function(t) t.TableName).ToArray())
            For Each Tabla In Tablas
                Tabla.Clear()
                Tabla.Merge(Datos.Tables(Tabla.TableName), False, MissingSchemaAction.Ignore)
            Next
        Catch ex As SqlClient.SqlException
            Forma.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' What F4 does on a product form is not known.
    ''' </summary>
    Public Sub KeyF4(ByVal Forma As Form)
    End Sub
End Module

''' <summary>
''' Capture labels by number: with no label table the label is empty.
''' </summary>
Friend NotInheritable Class csEtiquetaCaptura
    Friend Shared Function LeerEtiqueta(ByVal Numero As Integer) As String
        Return String.Empty
    End Function
End Class

''' <summary>
''' The form whose access an editing screen requests is the screen itself.
''' </summary>
Friend NotInheritable Class FormAccess
    Friend Shared Function DesbloquearForms(ByVal Forma As Form) As Object
        Return Forma
    End Function
End Class

''' <summary>
''' Runs the program's own SQL on its database and hands back the first value.
''' </summary>
Friend NotInheritable Class N
    Friend NotInheritable Class DB
        Friend Shared Function MB_ExecuteScalar(ByVal Consulta As String, ByVal Modo As Integer) As String
            Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
                Using Comando As New SqlClient.SqlCommand(Consulta, Conexion)
                    Conexion.Open()
                    Dim Valor = Comando.ExecuteScalar()
                    Return If(Valor Is Nothing OrElse IsDBNull(Valor), Nothing, CStr(Valor))
                End Using
            End Using
        End Function
    End Class
End Class
End Namespace
