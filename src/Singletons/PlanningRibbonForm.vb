' Constructor builds the designer controls first, then calls GetControles once they exist.
Namespace Singletons
Partial Public NotInheritable Class PlanningRibbonForm

    ''' <summary>
    ''' True only when the IsPalm setting equals exactly 1.
    ''' </summary>
    Dim EsPalm As Boolean = (My.Settings.IsPalm = 1)
    Dim LastGUID As String = ""

    Public Sub New()
        InitializeComponent()
        GetControles()
    End Sub

    Private Sub GetControles()
    End Sub

End Class
End Namespace
