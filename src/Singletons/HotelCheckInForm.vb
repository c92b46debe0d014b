Imports Singletons.UTILERIAS
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports PMSCOMMON

Namespace Singletons
Public Class HotelCheckInForm

    ''' <summary>
    ''' Backing field for IDCheckIn, starting at 0 until a caller assigns it.
    ''' </summary>
    Dim _IDCheckIn As Integer = 0
    ''' <summary>
    ''' Backing field for IsReserva despite its name. It is False until a caller sets the property.
    ''' </summary>
    Dim _Accion As Boolean = False

    Public Sub New()
        InitializeComponent()
        AddHandler Me.FormClosing, AddressOf HotelCheckInForm_FormClosing
        AddHandler Me.Load, AddressOf HotelCheckInForm_Load
        AddHandler FechaCheckInDateEdit.EditValueChanged, AddressOf FechaCheckInDateEdit_EditValueChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler IDPlanLookUpEdit.EditValueChanged, AddressOf IDPlanLookUpEdit_EditValueChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' DoWork runs on a pool thread, so it must not touch controls. ProgressChanged and
        ' RunWorkerCompleted are raised on the thread that started the worker, normally the UI
        ' thread.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler GridView2.RowDeleting, AddressOf GridView2_RowDeleting
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler IDAgenciaLookUpEdit.ButtonClick, AddressOf IDAgenciaLookUpEdit_ButtonClick
        AddHandler IDAgenciaLookUpEdit.EditValueChanged, AddressOf IDAgenciaLookUpEdit_EditValueChanged
        AddHandler IDAgenciaLookUpEdit.Leave, AddressOf IDAgenciaLookUpEdit_Leave
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
    End Sub

    ''' <summary>
    ''' No modifier is given, so this property is Public.
    ''' </summary>
    Property IDCheckIn() As Integer
        Get
            Return _IDCheckIn
        End Get
        Set(value As Integer)
            _IDCheckIn = value
        End Set
    End Property
    Public Property IsReserva As Boolean
        Set(value As Boolean)
            _Accion = value
        End Set
        Get
            Return _Accion
        End Get
    End Property
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so readers get "" until a caller sets
    ''' FormatoPrint.
    ''' </summary>
    Dim _FormatoPrint As String = ""
    Public Property FormatoPrint As String
        Set(value As String)
            _FormatoPrint = value
        End Set
        Get
            Return _FormatoPrint
        End Get
    End Property

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.F4
                TodoF4(Me)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
