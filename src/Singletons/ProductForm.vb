' Windows Forms product form that lets other forms pass data in and out through public properties,
' such as ShowCosto, IDProducto and DataOnAdd, which carries a ProductDraft. The constructor
' builds the designer controls and then attaches the Load and FormClosing handlers, and
' ProcessDialogKey sends F4 to KeyF4.
Imports DevExpress
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Utils

Namespace Singletons
Public NotInheritable Class ProductForm
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Handlers are attached once per instance, after InitializeComponent; attaching them again
        ' elsewhere would make each one run twice.
        AddHandler Me.Load, AddressOf ProductForm_Load
        AddHandler Me.FormClosing, AddressOf ProductForm_FormClosing

    End Sub

    '=================================================================================================================================
    ' Pasar DATOS entre formas
    Public Property ShowCosto As Boolean = False
    Public Property IDProducto As String = ""

    Private PrimeraVez As Boolean = True

    '=================================================================================================================================
    ' Heredar Lookups del cliente configurables
    Private Property LookupsDinamicos As GridBindingHolder

    '***********************************************************************************************************************
    ' SHORTCUTS Teclas por la forma
    ' CaptureShortCuts
    '***********************************************************************************************************************
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' F4 runs KeyF4 with this form, and then control still falls through to the base call, so
        ' the key is not consumed.
        Select Case keyData
            Case Keys.F4
                KeyF4(Me)
        End Select

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Holds the values of an added product so the caller can read them through DataOnAdd.
    ''' </summary>
    Public NotInheritable Class ProductDraft
        Public Property IDProducto As String = ""
        Public Property NombreProducto As String = ""
        ''' <summary>
        ''' With no As clause these are typed Object, and they start as DBNull.Value until they are
        ''' set.
        ''' </summary>
        Public Property IDTipoProd = DBNull.Value
        Public Property TasaIVA = DBNull.Value
        Public Property PPrecioCosto As Double = 0
        Public Property PPrecioVenta1 As Double = 0
        Public Property SAT_ClaveUnidad As String = "" 'Ventas
        Public Property SAT_ClaveProducto As String = "" 'Ventas
        ''' <summary>
        ''' Each new draft's date starts as chkFecha, read when the instance is built.
        ''' </summary>
        Public Property FechaCompra As Date = chkFecha
    End Class

    '***********************************************************************************************************************
    ' DATAONADD Pasar datos del producto agregado
    '***********************************************************************************************************************
    Public Property DataOnAdd As ProductDraft

    Private Sub ProductForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Runs before the form closes, and setting e.Cancel here would keep it open.
    ''' </summary>
    Private Sub ProductForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

End Class
End Namespace
