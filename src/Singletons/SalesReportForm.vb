' Holds the state of a sales report form and exposes a tracing flag whose setter also rewrites a
' status bar caption. The initial display mode, selected index and tracing flag are read from
' PrimaryResource constants when the form is created.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

Namespace Singletons
Public NotInheritable Class SalesReportForm


    Friend MTK As String = ""
    Friend _reportFilter As String = ""
    Friend STK As String = ""

    Dim Agrupando_Columnas As Boolean = False

    Enum DisplayMode As Integer
        En_Cantidades
        Expanded
    End Enum

    ''' <summary>
    ''' CType converts the resource integer directly, so a value outside the two enum members still
    ''' becomes a DisplayMode without error.
    ''' </summary>
    Friend formas_de_mostrar As DisplayMode = CType(PrimaryResource.GetConstant(1348628), DisplayMode)


    Friend _dataSet As New DataSet

    Friend _currentFileName As String = ""
    Friend _currentFilePath As String = ""

    Friend _selectedIndex As Integer = PrimaryResource.GetConstant(1348632)

    ''' <summary>
    ''' Any nonzero constant starts with tracing on; zero leaves it off.
    ''' </summary>
    Dim inscrito_en_registro_de_informes As Boolean = PrimaryResource.GetConstant(1348636) <> 0

    Public Sub New()
        InitializeComponent()
        AddHandler FormClosing, AddressOf SalesReportForm_FormClosing
        AddHandler Load, AddressOf SalesReportForm_Load
    End Sub

    Public Function GetTracing() As Boolean
        Return inscrito_en_registro_de_informes
    End Function

    Public Sub SetTracing(value As Boolean)
        inscrito_en_registro_de_informes = value
        ' The caption depends only on the new value, so setting the same value twice still
        ' rewrites it.
        If value Then
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), SecondaryResource.GetString2(3407360))
            Return
        End If
        Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), SecondaryResource.GetString2(3404724))
    End Sub


    Private Sub SalesReportForm_FormClosing(sender As Object, e As EventArgs)
    End Sub

    Private Sub SalesReportForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
