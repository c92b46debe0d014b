Namespace Singletons
Partial Public NotInheritable Class FormAlerter
    Implements IDisposable

#Disable Warning BC42105
    Private formOwner As Form
    Private CloseOwnerForm As Boolean
    Sub New()
        CloseOwnerForm = PrimaryResource.GetConstant(1168400) <> 0
        tookit_Alerta = PrimaryResource.GetConstant(1168404) <> 0
        AltertaControl = New DevExpress.XtraBars.Alerter.AlertControl
        AddHandler AltertaControl.AlertClick, AddressOf AltertaControl_Alert
        AddHandler AltertaControl.FormClosing, AddressOf AltertaControl_Alert
    End Sub
#Enable Warning BC42105

    Public Property OwnerForm() As Form
        Get
            Return formOwner

        End Get
        Set(ByVal value As Form)
            formOwner = value
        End Set
    End Property

    Public Property AutoCloseOwnerForm() As Boolean
        Get
            Return CloseOwnerForm
        End Get
        Set(ByVal value As Boolean)
            CloseOwnerForm = value
        End Set
    End Property

    Private tookit_Alerta As Boolean

    Private WithEvents AltertaControl As DevExpress.XtraBars.Alerter.AlertControl

    Private disposedValue As Boolean

#Region " IDisposable Support "
    ' Este código se agregó para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(PrimaryResource.GetConstant(1168384) <> 0)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ' An alert that is clicked or closed closes its owner form when AutoCloseOwnerForm is set.
    Private Sub AltertaControl_Alert(ByVal sender As Object, ByVal e As EventArgs)
        If CloseOwnerForm AndAlso formOwner IsNot Nothing Then formOwner.Close()
    End Sub

    Private Sub Dispose(ByVal disposing As Boolean)
        If Not disposedValue Then
            If disposing Then AltertaControl.Dispose()
            disposedValue = True
        End If
    End Sub

End Class

Public NotInheritable Class FormContext

    Private formOwner As Form

    Public Sub New(ByVal owner As Form)
        formOwner = owner
    End Sub

    Public Property Formulario() As Form
        Get
            Return formOwner

        End Get
        Set(ByVal value As Form)
            formOwner = value
        End Set
    End Property

End Class


Public NotInheritable Class QualitySetting
    Property _Calidad() As Long = PrimaryResource.GetConstant(1168536)
End Class

Public NotInheritable Class RowInsertHelper
    Private View_ As DevExpress.XtraGrid.Views.Grid.GridView
    Private dt_ As DataTable
    Private _IgnoreErrorsOnAddRow As Boolean = PrimaryResource.GetConstant(1168816) <> 0
    Private arrErrores As ArrayList = New ArrayList
    Public Sub New(ByRef View As DevExpress.XtraGrid.Views.Grid.GridView, ByRef dt As DataTable)
        View_ = View
        dt_ = dt
    End Sub
    Public Property IgnoreErrorsOnAddRow() As Boolean
        Get
            Return _IgnoreErrorsOnAddRow
        End Get
        Set(ByVal value As Boolean)
            _IgnoreErrorsOnAddRow = value
        End Set
    End Property
    Public Property Errores() As ArrayList
        Get
            Return arrErrores
        End Get
        Set(ByVal value As ArrayList)
            arrErrores = value
        End Set
    End Property


End Class
End Namespace
