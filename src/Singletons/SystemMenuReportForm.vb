Imports System.Data.OleDb

Imports Microsoft.VisualBasic.FileIO


Namespace Singletons
Public NotInheritable Class SystemMenuReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
        ' Attached after InitializeComponent, so the handler finds the designer controls already
        ' built.
        AddHandler MyBase.Load, AddressOf ManServicios_Load
    End Sub


    Dim _Tabla As Integer
    Dim ds As DataSet = New DataSet
    Dim _BindingSource As BindingSource = New BindingSource
    Dim _BindingSourceMaster As BindingSource = New BindingSource
    Dim _Area As String
    Dim _Local As TextLocalizer3

    ''' <summary>
    ''' Shadows hides Control.TabIndex only through this type; a reference typed as Form or Control
    ''' still reaches the focus-order property, not _Tabla.
    ''' </summary>
    Public Shadows Property TabIndex As Integer
        Get
            Return _Tabla
        End Get
        Set(value As Integer)
            _Tabla = value
        End Set
    End Property

    Public Property Area As String
        Get
            Return _Area
        End Get
        Set(value As String)
            _Area = value
        End Set
    End Property

    Public Property Localizer As TextLocalizer3
        Get
            Return _Local
        End Get
        Set(value As TextLocalizer3)
            _Local = value
        End Set
    End Property

End Class
End Namespace
