' Keeps a captured image, a saved-file path and scan options read from numeric constants,
' alongside a background worker and a GdPicture imaging object.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Camera
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports GdPicture14
Imports System.Drawing.Imaging


Namespace Singletons
Public NotInheritable Class ScannerForm2

    Enum ScanMode
        First
        Second
        Third
        Fourth
    End Enum

    Dim WithEvents m_BackGroundWorker As New BackgroundWorker

    Dim ogalaxy As PictureCropper

    Dim xl As GdPictureImaging = New GdPictureImaging

    Private PictureTaken As System.Drawing.Image
    Public Property Image As System.Drawing.Image
        Get
            Return PictureTaken
        End Get
        Set(value As System.Drawing.Image)
            PictureTaken = value
        End Set
    End Property


    ''' <summary>
    ''' Field initializers, including the GUID fetch and constant lookups below, run before this
    ''' body, so those values are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

    Dim sGUID As String = Zoom.clases.FRecursos.RecibeGUIDForm(ResourceKeys.FormGuidKey)

    Private mScanfile As String = ""
    ''' <summary>
    ''' Starts as an empty string until a path is assigned.
    ''' </summary>
    Public Property SavedImageFile As String

        Get
            Return mScanfile
        End Get
        Set(value As String)
            mScanfile = value
        End Set
    End Property

    ''' <summary>
    ''' Any nonzero constant turns this on, and zero turns it off.
    ''' </summary>
    Public Property ScanShowUI As Boolean = PrimaryResource.GetConstant(649360) <> 0

    ''' <summary>
    ''' ScanMode members are numbered 0 to 3, but CType does not check the range, so any other
    ''' integer passes through as an unnamed ScanMode value.
    ''' </summary>
    Public Property DefaultModo As ScanMode = CType(PrimaryResource.GetConstant(649364), ScanMode)

    Dim m_Flag As Boolean = PrimaryResource.GetConstant(649368) <> 0

End Class
End Namespace
