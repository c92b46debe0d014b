Namespace Singletons
''' <summary>
''' The helpers that the HR screens call by their bare names: the statement runner on the
''' program's database (cConexion) and the formats dates and times are written in for it.
''' </summary>
Module HrHelpers
    Public Const FormatoFechaHoraBaseDatos As String = "yyyy-MM-dd HH:mm:ss"
    Public Const FormatoHoraBaseDatos As String = "HH:mm:ss"

    Public ReadOnly cConexion As New ConexionBaseDatos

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
