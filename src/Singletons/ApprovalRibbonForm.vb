' A DevExpress ribbon form whose constructor builds the designer controls and then calls
' verificaSuspencion. Its fields hold amounts, edit flags, lookup tables and a path, and take
' their start values from PrimaryResource and SecondaryResource each time an instance is made,
' before the constructor body runs. Dispose releases _components first, then the base form.
Namespace Singletons
Partial Public NotInheritable Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The field initializers below have already run when InitializeComponent is called, so
    ''' verificaSuspencion sees them set.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        verificaSuspencion()
    End Sub

    Private _searchText As String = ""
    Private _filterText As String = ""
    Private _formMode As StandardModuleTwo.ModeFlagsThree = CType(PrimaryResource.GetConstant(1452724), StandardModuleTwo.ModeFlagsThree)
    Private _subtotalAmount As Decimal = PrimaryResource.GetNumber(1452728)
    Private _taxAmount As Decimal = PrimaryResource.GetNumber(1452736)
    Private _discount As Decimal = PrimaryResource.GetNumber(1452744)
    Private RowCount As Integer = PrimaryResource.GetConstant(1452752)
    Private _columnMap As Hashtable = New Hashtable()
    Private _selectedIndex As Integer = PrimaryResource.GetConstant(1452756)
    Private _dataSet As DataSet = CacheHandle.SharedDataSet
    Private _tableName As String = SecondaryResource.GetString2(79381)
    ''' <summary>
    ''' Any nonzero constant gives True and zero gives False; the same test sets the other Boolean
    ''' flags.
    ''' </summary>
    Private _isLoading As Boolean = PrimaryResource.GetConstant(1452760) <> 0
    Private _isEditing As Boolean = PrimaryResource.GetConstant(1452764) <> 0
    ''' <summary>
    ''' DBNull.Value, not Nothing, marks a database null.
    ''' </summary>
    Private _previousValue As Object = DBNull.Value
    Private _isDirty As Boolean = PrimaryResource.GetConstant(1452768) <> 0
    Private _currentValue As Object = DBNull.Value
    Private _isApproved As Boolean = PrimaryResource.GetConstant(1452772) <> 0
    Private _totalAmount As Decimal = PrimaryResource.GetNumber(1452776)
    Private _selectedRow As Object = Nothing
    ''' <summary>
    ''' The resource string comes first, then the startup folder path.
    ''' </summary>
    Private _resourcePath As Object = TextJoin.Concat(SecondaryResource.GetString2(3625956), StartupFolder.GetPath())
    Private _pendingEdits As Hashtable = New Hashtable()
    Private _retryCount As Integer = PrimaryResource.GetConstant(1452784)

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, _components is left alone; Finally still runs base disposal
            ' even if this call throws.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn

    Private Sub verificaSuspencion()
    End Sub

End Class
End Namespace
