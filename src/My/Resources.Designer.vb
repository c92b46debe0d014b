Namespace My.Resources

    ''' <summary>
    ''' The program's resources. The folder names are the strings of Resources.resx; the images and
    ''' the notification sound are not part of the program's files, so each is a blank placeholder.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Carpeta_Layouts() As String
            Get
                Return ResourceManager.GetString("Carpeta_Layouts")
            End Get
        End Property

        Friend ReadOnly Property Carpeta_Plantillas_Pivot() As String
            Get
                Return ResourceManager.GetString("Carpeta_Plantillas_Pivot")
            End Get
        End Property

        Friend ReadOnly Property Carpeta_Reportes() As String
            Get
                Return ResourceManager.GetString("Carpeta_Reportes")
            End Get
        End Property

        Friend ReadOnly Property Delete_16x16() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property Delete_32x32() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property Location_16x16() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property Location_32x32() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property Save_16x16() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property Save_32x32() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property autos2_32() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        ''' <summary>
        ''' A silent sound: a WAVE file of 8 kHz, 8-bit mono with no samples.
        ''' </summary>
        Friend ReadOnly Property Notificacion() As Global.System.IO.Stream
            Get
                Dim Datos As New Global.System.IO.MemoryStream()
                Dim Escritor As New Global.System.IO.BinaryWriter(Datos)
                Escritor.Write(Global.System.Text.Encoding.ASCII.GetBytes("RIFF"))
                Escritor.Write(36)
                Escritor.Write(Global.System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                Escritor.Write(16)
                Escritor.Write(CShort(1))
                Escritor.Write(CShort(1))
                Escritor.Write(8000)
                Escritor.Write(8000)
                Escritor.Write(CShort(1))
                Escritor.Write(CShort(8))
                Escritor.Write(Global.System.Text.Encoding.ASCII.GetBytes("data"))
                Escritor.Write(0)
                Datos.Position = 0
                Return Datos
            End Get
        End Property
    End Module
End Namespace
