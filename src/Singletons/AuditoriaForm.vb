' Windows form that, when it loads, passes itself and three tables of Auditoria_DS to
' CargarTablas, and opens screen help when F1 is pressed. The constructor binds all event
' handlers, and the load handler is what fills the tables. Callers can set IDAuditoria and
' Ejercicio, which are kept in private fields; Ejercicio starts as the current year.
Namespace Singletons
Public NotInheritable Class AuditoriaForm

#Region " Variables y Propiedades "

    Private m_IDAuditoria As Integer
    ''' <summary>
    ''' Now.Year is read once, when the instance is created, so a form opened on the last day of a
    ''' year keeps that year unless Ejercicio is set.
    ''' </summary>
    Private m_Ejercicio As Integer = Now.Year
    Private newRecord As Boolean = False

#End Region

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls, because it creates BarButtonItem1,
    ''' GridControl1 and the other controls; binding earlier would find Nothing and throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf AuditoriaForm_Load
        AddHandler Me.FormClosing, AddressOf AuditoriaForm_FormClosing
        AddHandler Me.Shown, AddressOf AuditoriaForm_Shown
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridControl1.DoubleClick, AddressOf GridControl1_DoubleClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
    End Sub


#Region "Propiedades"


    ''' <summary>
    ''' Obtiene o establece la orden de las prueba
    ''' </summary>
    Public Property IDAuditoria() As Integer
        Get
            Return m_IDAuditoria
        End Get
        Set(ByVal Value As Integer)
            m_IDAuditoria = Value
        End Set
    End Property


    ''' <summary>
    ''' Obtiene o establece el ejercicio que se desea ver
    ''' </summary>
    Public Property Ejercicio() As Integer
        Get
            Return m_Ejercicio
        End Get
        Set(ByVal Value As Integer)
            m_Ejercicio = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' F1 opens help for this form, but the key is not consumed: it and every other key still go to
    ''' the base class, whose result is returned.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                ScreenHelp.OpenHelp(Me)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Runs on the form's Load event, so the tables are filled before the form is first shown.
    ''' </summary>
    Private Sub AuditoriaForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, Auditoria_DS.AUDITORIA_Muestras, Auditoria_DS.AUDITORIA_Pruebas, Auditoria_DS.AUDITORIA_TiposPrueba)
    End Sub

    Private Sub AuditoriaForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub AuditoriaForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
