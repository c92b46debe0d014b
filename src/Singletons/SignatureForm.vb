' Holds the state of a partial form: storage directory and file name, signature text, and a
' GraphicsPath with width, color and thickness settings; the constructor only builds the designer
' controls.
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Serialization

Namespace Singletons
Partial Public NotInheritable Class SignatureForm


    Public Property StoreDirectorio As String = ""
    Public Property StoreFileName As String = ""

#Region "Variables"

    Friend _signatureText As String = ""


    Dim _LineasCollector As New GraphicsPath
    ''' <summary>
    ''' Width and thickness are read from PrimaryResource when each instance is created, not written
    ''' as literals.
    ''' </summary>
    Dim _ancho As Integer = PrimaryResource.GetConstant(217948)
    Dim _color As Color
    Dim _grueso As Single = PrimaryResource.GetSingleConstant(217952)

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

End Namespace
