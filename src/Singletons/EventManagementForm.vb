' Partial form whose constructor hands itself and a PrimaryResource constant to
' ScreenSettings.SetIDEvento, and which exposes a plain integer IDEvento property.
Namespace Singletons
Partial Public NotInheritable Class EventManagementForm

    Public Sub New()
        ' Runs before InitializeComponent, so SetIDEvento sees the form before InitializeComponent
        ' has run.
        ScreenSettings.SetIDEvento(Me, PrimaryResource.GetConstant(236940))
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds 0 until the IDEvento setter is called.
    ''' </summary>
    Private _IDEvento As Integer
    Public Property IDEvento() As Integer
        Get
            Return _IDEvento
        End Get
        Set(ByVal value As Integer)
            _IDEvento = value
        End Set
    End Property
End Class
End Namespace
