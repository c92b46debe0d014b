' Stand-in for the document functions of the TELDAFEN library that EmployeeDocumentsForm imports
' (TELDAFEN.Documentos): the library can't be had here. A record's documents are rows of a table
' of the program's database, one file path each: ViewDocumento registers the files the user
' picks, VerDocumentoR opens the files registered for the record.
Imports System.Data.SqlClient

Namespace TELDAFEN.Documentos
    Public Module Documentos

        ''' <summary>
        ''' Registers the files the user picks as documents of the record Id (Tabla.CampoId =
        ''' Id, Tabla.CampoRuta = path); FechaUltimaEntrada takes the date of the registration.
        ''' </summary>
        Public Sub ViewDocumento(ByVal Conexion As String, ByVal Nombre As String, ByVal Id As Integer, ByVal Tabla As String, ByVal CampoId As String, ByVal CampoRuta As String, ByRef FechaUltimaEntrada As String)
            Using Dialogo As New OpenFileDialog With {.Multiselect = True, .Title = Nombre}
                If Dialogo.ShowDialog() <> DialogResult.OK Then Exit Sub
                Using Cn As New SqlConnection(Conexion)
                    Cn.Open()
                    For Each Archivo In Dialogo.FileNames
                        Using Cmd As New SqlCommand(String.Format("INSERT INTO [{0}] ([{1}], [{2}]) VALUES (@Id, @Ruta)", Tabla, CampoId, CampoRuta), Cn)
                            Cmd.Parameters.AddWithValue("@Id", Id)
                            Cmd.Parameters.AddWithValue("@Ruta", Archivo)
                            Cmd.ExecuteNonQuery()
                        End Using
                    Next
                End Using
                FechaUltimaEntrada = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            End Using
        End Sub

        ''' <summary>
        ''' Opens every file registered for the record Id with the program the system gives it.
        ''' </summary>
        Public Sub VerDocumentoR(ByVal Conexion As String, ByVal Nombre As String, ByVal Id As Integer, ByVal Tabla As String, ByVal CampoId As String, ByVal CampoRuta As String, ByVal FechaUltimaEntrada As String)
            Dim Rutas As New List(Of String)
            Using Cn As New SqlConnection(Conexion)
                Using Cmd As New SqlCommand(String.Format("SELECT [{0}] FROM [{1}] WHERE [{2}] = @Id", CampoRuta, Tabla, CampoId), Cn)
                    Cmd.Parameters.AddWithValue("@Id", Id)
                    Cn.Open()
                    Using Lector = Cmd.ExecuteReader()
                        While Lector.Read()
                            If Not Lector.IsDBNull(0) Then Rutas.Add(Lector.GetString(0))
                        End While
                    End Using
                End Using
            End Using
            For Each Ruta In Rutas
                Process.Start(Ruta)
            Next
        End Sub
    End Module
End Namespace
