Imports DevExpress.XtraTreeList

Namespace Singletons
Public NotInheritable Class RibbonMainForm2

#Region "Menu"
    Dim SystemMenu As BindingSource = New BindingSource
#End Region


#Region "Menu Independiente"

    ''' <summary>
    ''' Area starts as an empty string, not Nothing, until assigned.
    ''' </summary>
    Public Property Area As String = ""

    Dim MenuData As DataSet = New DataSet
    Dim MenuForm As SystemMenuForm = New SystemMenuForm

    ''' <summary>
    ''' The menu ships with the program as SystemMenu.xml beside App.exe. Its rows of this Area and
    ''' the General ones are listed in the dock panel and shown as tiles by MenuForm inside this
    ''' window, the Principal that the screens take as MdiParent.
    ''' </summary>
    Private Sub RibbonMainForm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Principal = Me
        Text = Area
        EJECUVITO_DS.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SystemMenu.xml"))
        MenuData = EJECUVITO_DS
        SystemMenuBindingSource.Filter = String.Format("{0} = '{1}' OR {0} = 'General'", EJECUVITO_DS._SystemMenu.SYSM_LOOKANDFEELColumn.ColumnName, Area.Replace("'", "''"))
        MenuForm.EJECUVITO_DS.Merge(EJECUVITO_DS._SystemMenu)
        MenuForm.SystemMenuBindingSource.Filter = SystemMenuBindingSource.Filter
        MenuForm.MdiParent = Me
        MenuForm.Show()
    End Sub

    ''' <summary>
    ''' With several module windows open, the screens open in the one last active.
    ''' </summary>
    Private Sub RibbonMainForm2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Principal = Me
    End Sub

#End Region


End Class
End Namespace
