' On load, reads SystemMenu.xml from the startup folder into a typed dataset, filters the menu
' binding source on the look-and-feel column by Area, and selects a tab. Area and TabIndex are
' read once, so set them after construction and before showing.
Imports System.Data.OleDb

Imports Microsoft.VisualBasic.FileIO


Namespace Singletons
Public NotInheritable Class SystemMenuReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf ManServicios_Load
    End Sub


    ''' <summary>
    ''' Defaults to 0, so the first tab opens unless TabIndex is set.
    ''' </summary>
    Dim _Tabla As Integer
    Dim ds As DataSet = New DataSet
    Dim _BindingSource As BindingSource = New BindingSource
    Dim _BindingSourceMaster As BindingSource = New BindingSource
    Dim _Area As String
    Dim _Local As Localizer

    ''' <summary>
    ''' Shadows hides Control.TabIndex, the focus order; here the value chooses the selected page
    ''' instead.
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

    Public Property Localizer As Localizer
        Get
            Return _Local
        End Get
        Set(value As Localizer)
            _Local = value
        End Set
    End Property

    ''' <summary>
    ''' Lists the menu rows of the form's Area (the menu ships as SystemMenu.xml beside App.exe)
    ''' and opens on the tab that TabIndex names.
    ''' </summary>
    Private Sub ManServicios_Load(sender As Object, e As EventArgs)
        EJECUVITO_DS.ReadXml(IO.Path.Combine(Application.StartupPath, "SystemMenu.xml"))
        ds = EJECUVITO_DS
        ' Quotes are doubled, so O'Neil yields "= 'O''Neil'"; an empty or Nothing Area leaves all
        ' rows.
        If _Area <> "" Then SystemMenuBindingSource.Filter = String.Format("{0} = '{1}'", EJECUVITO_DS._SystemMenu.SYSM_LOOKANDFEELColumn.ColumnName, _Area.Replace("'", "''"))
        ' Out-of-range values, such as -1 or 5 with three pages, keep the default selection.
        If _Tabla >= 0 AndAlso _Tabla < XtraTabControl1.TabPages.Count Then XtraTabControl1.SelectedIndex = _Tabla
    End Sub

End Class
End Namespace
