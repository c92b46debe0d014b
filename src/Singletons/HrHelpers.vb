Namespace Singletons
''' <summary>
''' The helpers that the HR screens call by their bare names: the statement runner on the
''' program's database (cConexion) and the formats dates and times are written in for it.
''' </summary>
Module HrHelpers
    Public Const FormatoFechaHoraBaseDatos As String = "yyyy-MM-dd HH:mm:ss"
    Public Const FormatoHoraBaseDatos As String = "HH:mm:ss"

    Public ReadOnly cConexion As New ConexionBaseDatos

    ''' <summary>
    ''' The database the employees' documents are registered in: the program's own.
    ''' </summary>
    Public ReadOnly Property DataBaseName As String
        Get
            Return My.Settings.ValleNexConnectionString
        End Get
    End Property

    ''' <summary>
    ''' The text after the first Separador in Texto, "" when Texto holds none.
    ''' </summary>
    Public Function ObtenerTextoDespues(ByVal Texto As String, ByVal Separador As String) As String
        Dim Posicion = Texto.IndexOf(Separador)
        Return If(Posicion < 0, "", Texto.Substring(Posicion + Separador.Length))
    End Function

    ''' <summary>
    ''' The branch the program runs at, as "number-name" (BranchInfo reads it); no code sets it,
    ''' so it starts empty.
    ''' </summary>
    Public NotInheritable Class Sistema
        Public Shared Property Suc As String = ""
    End Class

    Public NotInheritable Class ConexionBaseDatos
        ''' <summary>
        ''' Runs one statement on the program's database; a missing server throws its SqlException.
        ''' </summary>
        Public Sub SentenciaSQL(ByVal Sentencia As String)
            Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
                Conexion.Open()
                Using Comando As New SqlClient.SqlCommand(Sentencia, Conexion)
                    Comando.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class
End Module
End Namespace
