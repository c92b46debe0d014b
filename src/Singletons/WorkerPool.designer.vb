Imports System.Threading.Thread
Imports System.Xml.Serialization

Namespace Singletons
Partial Public NotInheritable Class WorkerPool

    Friend _engineerDataSet As New MbDataSet
    Private ds_ As DataSet
    Private ProcesosCola_ As Integer
    Private ProcesosCompletados_ As Integer
    Private Workers_ As List(Of QueryRunner)
    Private mFolderLocalData_ As String
    Private mArchivoDS_ As String

    Public NotInheritable Class UserInfo
        Private _idUser As String = ""

        Public Property IDUser() As String
            Get
                Return _idUser
            End Get
            Set(ByVal value As String)
                _idUser = value
            End Set
        End Property

    End Class

    Public Delegate Sub DataEventHandler(ByVal sender As Object, ByVal e As DataHolder)

    Public Enum PollInterval
        Espera = 500
        Normal = 1000
        Espera_Archivo_Externo = 3000
    End Enum
    Sub New()
        MyBase.New()
        ds_ = New DataSet()
        ProcesosCola = PrimaryResource.GetConstant(1169176)
        ProcesosCompletados = PrimaryResource.GetConstant(1169180)
        Workers = New List(Of QueryRunner)
        FolderLocalData = ""
        ArchivoDS = ""

        FolderLocalData = String.Format(SecondaryResource.GetString2(2947442), DateTime.Now, Application.StartupPath)

        ArchivoDS = String.Format(SecondaryResource.GetString2(2947467), FolderLocalData)

        Initialize()
    End Sub
    Public Event DatosRecibidos As DataEventHandler

    Private Sub Initialize()
    End Sub
    Property DataStore() As DataSet
        Get
            Return ds_
        End Get
        Set(ByVal value As DataSet)
            ds_ = value
        End Set
    End Property
    Property ProcesosCola() As Integer
        Get
            Return ProcesosCola_
        End Get
        Set(ByVal value As Integer)
            ProcesosCola_ = value
        End Set
    End Property
    Property ProcesosCompletados() As Integer
        Get
            Return ProcesosCompletados_
        End Get
        Set(ByVal value As Integer)
            ProcesosCompletados_ = value
        End Set
    End Property


    Property Workers() As List(Of QueryRunner)
        Get
            Return Workers_
        End Get
        Set(ByVal value As List(Of QueryRunner))
            Workers_ = value
        End Set
    End Property
    Property FolderLocalData() As String
        Get
            Return mFolderLocalData_
        End Get
        Set(ByVal value As String)
            mFolderLocalData_ = value
        End Set
    End Property
    Property ArchivoDS() As String
        Get
            Return mArchivoDS_
        End Get
        Set(ByVal value As String)
            mArchivoDS_ = value
        End Set
    End Property
End Class
End Namespace
