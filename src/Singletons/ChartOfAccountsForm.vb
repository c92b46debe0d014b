' Presents a chart-of-accounts form that keeps a current data row, a financial-status flag and a
' fiscal year, each seeded when the instance is created. The flag and the year start from
' constants looked up in PrimaryResource. The constructor routes events from toolbar buttons,
' editors, a timer and two background workers to private handlers, and several events share one
' handler. Setting ShowFinancialStatus re-evaluates a column's visibility. Setting FiscalYear
' pushes the year into the year editor and a caption label.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns

Namespace Singletons
Public NotInheritable Class ChartOfAccountsForm
    ''' <summary>
    ''' Backing store for CurrentRow. Only the property touches it, so it stays Nothing until a
    ''' caller assigns a row.
    ''' </summary>
    Private Reg As DataRow
    Private Cat As String = "Cuentas2"
    ''' <summary>
    ''' Each of these two flags is True exactly when its looked-up constant is nonzero.
    ''' </summary>
    Private AutoSelect As Boolean = PrimaryResource.GetConstant(1484300) <> 0
    Private MostrarEstadoFinanciero As Boolean = PrimaryResource.GetConstant(1484304) <> 0
    ''' <summary>
    ''' Read from a resource constant at construction but not shown on screen yet. The editor and
    ''' label only reflect the year once the FiscalYear setter runs.
    ''' </summary>
    Private EjercicioActual As Integer = PrimaryResource.GetConstant(1484308)

    ''' <summary>
    ''' Subscriptions are made once per instance and nothing here removes them, so every wired event
    ''' keeps invoking its handler for the form's lifetime.
    ''' </summary>
    Sub New()
        InitializeForm()
        AddHandler Me.FormClosing, AddressOf InitializeForm
        AddHandler Me.Load, AddressOf InitializeForm
        AddHandler BackgroundWorker1.DoWork, AddressOf InitializeForm
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf InitializeForm
        ' Many events from different controls land on the same handler, so a shared handler can
        ' distinguish them only through its sender argument.
        AddHandler Timer1.Tick, AddressOf RefreshAccounts
        AddHandler BarButtonItem1.ItemClick, AddressOf SelectAccount
        AddHandler BarButtonItem2.ItemClick, AddressOf ApplyFilter
        AddHandler BarButtonItem3.ItemClick, AddressOf ExportAccounts
        AddHandler BarButtonItem4.ItemClick, AddressOf InitializeForm
        AddHandler BarButtonItem5.ItemClick, AddressOf RefreshAccounts
        AddHandler TextEdit1.EditValueChanged, AddressOf ApplyFilter
        AddHandler TextEdit1.KeyDown, AddressOf InitializeForm
        AddHandler TextEdit1.ButtonClick, AddressOf RefreshAccounts
        AddHandler EjercicioEdit.EditValueChanged, AddressOf SelectAccount
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf ExportAccounts
        AddHandler RepositoryItemLookUpEdit2.ButtonClick, AddressOf ApplyFilter
        AddHandler BarButtonItem6.ItemClick, AddressOf PrintReport
        AddHandler BarButtonItem7.ItemClick, AddressOf SaveChanges
        AddHandler BarButtonItem8.ItemClick, AddressOf DeleteAccount
        AddHandler BarButtonItem9.ItemClick, AddressOf AddAccount
        AddHandler AsynLoadCUENTAS1.DoWork, AddressOf RefreshAccounts
        AddHandler AsynLoadCUENTAS1.RunWorkerCompleted, AddressOf RefreshAccounts
        AddHandler RepositoryItemLookUpEdit3.ButtonClick, AddressOf SelectAccount
        AddHandler RepositoryItemLookUpEdit4.ButtonClick, AddressOf PrintReport
        AddHandler BarButtonItem10.ItemClick, AddressOf CollapseTree
        AddHandler BarButtonItem11.ItemClick, AddressOf ExpandTree
        AddHandler BarButtonItem12.ItemClick, AddressOf RefreshTree
        AddHandler BarButtonItem13.ItemClick, AddressOf ExportToExcel
        AddHandler BarButtonItem14.ItemClick, AddressOf PrintAccounts
        AddHandler BarButtonItem15.ItemClick, AddressOf ImportBalances
        AddHandler BarButtonItem16.ItemClick, AddressOf ShowHelp
    End Sub

    Public Property CurrentRow As DataRow
        Get
            Return Reg
        End Get
        Set(value As DataRow)
            Reg = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored flag, not the column's actual visibility. The two can differ
    ''' because the column is only touched when this setter runs.
    ''' </summary>
    Public Property ShowFinancialStatus As Boolean
        Get
            Return MostrarEstadoFinanciero
        End Get
        Set(value As Boolean)
            MostrarEstadoFinanciero = value
            If value Then
                ' Visibility is not taken from value directly. Each branch passes the nonzero test
                ' of its own constant, so a True value can still hide the column if that constant
                ' is zero.
                VisibilitySetter.SetVisible(ScreenMembers.GetColMostrarEstadoFinanciero(Me), PrimaryResource.GetConstant(1483284) <> 0)
            Else
                VisibilitySetter.SetVisible(ScreenMembers.GetColMostrarEstadoFinanciero(Me), PrimaryResource.GetConstant(1483288) <> 0)
            End If
        End Set
    End Property

    Public Property FiscalYear As Integer
        Get
            Return EjercicioActual
        End Get
        Set(value As Integer)
            ' The field is stored before the editor and caption are updated, so both read the new
            ' year.
            EjercicioActual = value
            EditValues.SetEditValue(ScreenMembers.GetEjercicioEdit(Me), EjercicioActual)
            ' The caption is a resource string followed by the year. Assigning 7 yields that text
            ' with 7 appended.
            Captions.SetText(ScreenMembers.GetLabelControl1(Me), TextJoin.Concat(SecondaryResource.GetString2(3660971), EjercicioActual))
        End Set
    End Property

    Private Sub InitializeForm(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RefreshAccounts(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SelectAccount(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ApplyFilter(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ExportAccounts(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PrintReport(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SaveChanges(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub DeleteAccount(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub AddAccount(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CollapseTree(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ExpandTree(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RefreshTree(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ExportToExcel(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PrintAccounts(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ImportBalances(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ShowHelp(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
