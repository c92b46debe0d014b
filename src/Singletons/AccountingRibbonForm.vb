' Builds a ribbon form whose constructor first sets a tab index through SetTabIndex, then creates
' its controls and subscribes handlers to their button, edit-value and item-click events in code.
Namespace Singletons
Public NotInheritable Class AccountingRibbonForm

#Region "    Declaraciones    "

#End Region

#Region "    Propiedades Generales    "

    ''' <summary>
    ''' Backing field for _TABIndex; the property reads and writes it with no range check, so any
    ''' integer, negative included, is stored as given.
    ''' </summary>
    Private m_TABIndex As Integer
    Property _TABIndex() As Integer
        Get
            Return m_TABIndex
        End Get
        Set(ByVal Value As Integer)
            m_TABIndex = Value
        End Set
    End Property

#End Region

#Region "    New    "

    Public Sub New()

        ' Runs before InitializeComponent, so it acts on the form before its designer-built
        ' controls exist.
        SetTabIndex(Me, PrimaryResource.GetConstant(1625736))
        InitializeComponent()

        ' Handlers are attached only after InitializeComponent because the controls must exist
        ' first; an AddHandler on an unset control reference would throw.
        AddHandler ButtonEdit1.ButtonPressed, AddressOf ButtonEdit1_ButtonPressed
        AddHandler ButtonEdit1.EditValueChanged, AddressOf ButtonEdit1_EditValueChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' ButtonEdit2 shares ButtonEdit1's ButtonPressed handler, so that handler must inspect
        ' sender to tell the two editors apart.
        AddHandler ButtonEdit2.ButtonPressed, AddressOf ButtonEdit1_ButtonPressed
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click

    End Sub
#End Region

#Region "    Consultas Sql    "

#End Region

#Region "    Procedimientos    "

#End Region

#Region "Funciones"
#End Region

#Region "Lista de referncias de paquetes VBA"


#End Region

    Private Sub ButtonEdit1_ButtonPressed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ButtonEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
