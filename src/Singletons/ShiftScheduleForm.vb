' Windows form that, on loading, passes itself and RH_DS.RRHH_Turnos to CargarTablas, with its
' closing event and two toolbar buttons wired to handlers in the constructor.
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors


Namespace Singletons
Public Class ShiftScheduleForm

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Handlers are attached only after InitializeComponent, since BarButtonItem1 and
        ' BarButtonItem2 are created there and would still be Nothing before it runs.
        AddHandler Me.FormClosed, AddressOf ShiftScheduleForm_FormClosed
        AddHandler Me.Load, AddressOf ShiftScheduleForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    Property DsToMerge As DataSet

    Private Sub ShiftScheduleForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
    End Sub

    Private Sub ShiftScheduleForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, RH_DS.RRHH_Turnos)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
